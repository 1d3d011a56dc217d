#!/bin/bash
# The README's start command (as root): installs what is missing, builds, starts the stand-ins and
# runs priteNex under $DISPLAY, else inside Xvfb.
set -u
cd "$(dirname "$0")"
bash stubs/setup.sh || exit 1
dotnet build 002_priteNex/src/priteNex.vbproj -nologo -v:q || exit 1
bash stubs/servers/start.sh || exit 1
export MONO_IOMAP=all
cd 002_priteNex/src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then
  exec mono priteNex.exe
else
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono priteNex.exe
fi
