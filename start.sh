#!/bin/bash
# The README's start command (as root): installs what is missing, builds, starts the stand-ins (the
# scale weighs WEIGHT hundredths of a pound, default 263) and runs priteNex under $DISPLAY, else
# inside Xvfb; stops the stand-ins when the program ends.   usage: start.sh [WEIGHT]
set -u
cd "$(dirname "$0")"
bash stubs/setup.sh || exit 1
dotnet build 002_priteNex/src/priteNex.vbproj -nologo -v:q || exit 1
export MONO_IOMAP=all STUBS_RUN_DIR=${STUBS_RUN_DIR:-/tmp/stubs-run}
bash stubs/servers/start.sh || exit 1
bash stubs/scale/start.sh "${1:-263}" || exit 1
ROOT=$(pwd)
trap 'bash "$ROOT/stubs/scale/stop.sh"; bash "$ROOT/stubs/servers/stop.sh"' EXIT
cd 002_priteNex/src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then
  LD_PRELOAD=$STUBS_RUN_DIR/libptymodem.so mono priteNex.exe
else
  LD_PRELOAD=$STUBS_RUN_DIR/libptymodem.so xvfb-run -a -s "-screen 0 1280x1024x24" mono priteNex.exe
fi
