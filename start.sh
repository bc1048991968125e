#!/usr/bin/env bash
# Builds the program when needed and starts it under Mono (under Xvfb where there is no display).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
root=${BUILD_ROOT:-$here/build}
exe="$root/bin/App/Debug/net48/App.exe"
[ -f "$exe" ] || dotnet build "$here/src/App.vbproj" -p:BuildRoot="$root" -nologo -v:q
# The printer's stand-in: CUPS with a PDF queue (Debian's cups and printer-driver-cups-pdf).
if command -v cupsd >/dev/null; then
  pgrep -x cupsd >/dev/null || cupsd
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null || true
  lpadmin -d PDF || true
fi
cd "$(dirname "$exe")"
if [ -n "${DISPLAY:-}" ]; then
  MONO_IOMAP=all exec mono App.exe
else
  MONO_IOMAP=all exec xvfb-run -a mono App.exe
fi
