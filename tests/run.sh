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
# Mono has been seen to crash in libgdiplus while freeing fonts after the last test, and then to
# hang in its crash reporter: once every test has finished, the run is given a minute to close.
: > xunit.log
grace=0
MONO_IOMAP=all setsid xvfb-run -a mono xunit.console.exe Tests.dll -parallel none -noshadow -verbose "$@" >> xunit.log 2>&1 &
pid=$!
tail -f --pid=$pid xunit.log &
for ((t = 0; t < 2700; t++)); do
  kill -0 $pid 2>/dev/null || break
  grep -q "^  Finished:" xunit.log && ((grace++ >= 60)) && kill -- -$pid 2>/dev/null
  sleep 1
done
kill -- -$pid 2>/dev/null || true
wait $pid 2>/dev/null || true
sleep 1
finished=$(grep -c "\[FINISHED\]" xunit.log || true)
failed=$(grep -c "\[FAIL\]" xunit.log || true)
echo "$((finished - failed)) passed, $failed failed"
grep -q "^  Finished:" xunit.log && [ "$failed" -eq 0 ] && [ "$finished" -gt 0 ]
