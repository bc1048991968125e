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
set +e
MONO_IOMAP=all timeout 45m xvfb-run -a mono xunit.console.exe Tests.dll -parallel none -noshadow "$@" | tee xunit.log
status=${PIPESTATUS[0]}
# The closing line in the plain form: N passed, N failed, N skipped.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' xunit.log |
  awk '{ print $1 - $2 - $3 - $4 " passed, " $2 + $3 " failed, " $4 " skipped" }'
exit "$status"
