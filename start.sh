#!/usr/bin/env bash
# Starts H8202MT under Mono against the sample database (on the display in DISPLAY, else under Xvfb).
set -euo pipefail
cd "$(dirname "$0")"
bash stubs/setup.sh
dotnet build src/H8202MT.vbproj -v q -nologo >/dev/null
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  exec mono src/bin/Debug/net48/H8202MT.exe
else
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Debug/net48/H8202MT.exe
fi
