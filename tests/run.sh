#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb.
# Extra arguments go to the xunit console runner (e.g. -class ClassName or -method Class.Method).
# BUILD_ROOT picks the build folder (default: build/ in the checkout).
set -euo pipefail
here=$(cd "$(dirname "$0")/.." && pwd)
root=${BUILD_ROOT:-$here/build}
dotnet build "$here/tests/Tests.vbproj" -p:BuildRoot="$root" -nologo -v:q -clp:ErrorsOnly
out="$root/bin/Tests/Debug/net48"
cp -n "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/* "$out"/ 2>/dev/null || true
cd "$out"
MONO_IOMAP=all timeout 45m xvfb-run -a mono xunit.console.exe Tests.dll -parallel none -noshadow "$@"
