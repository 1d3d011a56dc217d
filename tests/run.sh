#!/bin/bash
# The README's test command (as root): installs what is missing, builds everything, starts the
# stand-ins with fresh data and runs all tests under mono, the window tests inside Xvfb.
set -u
cd "$(dirname "$0")/.."
bash stubs/setup.sh || exit 1
dotnet build priteNex.slnx -nologo -v:q || exit 1
export MONO_IOMAP=all STUBS_RUN_DIR=${STUBS_RUN_DIR:-/tmp/stubs-run}
bash stubs/servers/stop.sh >/dev/null
bash stubs/servers/start.sh || exit 1
bash stubs/scale/start.sh 263 || exit 1
trap 'bash stubs/scale/stop.sh; bash stubs/servers/stop.sh' EXIT
rc=0
for t in lanraRio.Tests priteNex.Tests; do
  (cd tests/$t/bin/Debug/net48 &&
   LD_PRELOAD=$STUBS_RUN_DIR/libptymodem.so xvfb-run -a -s "-screen 0 1280x1024x24" \
     mono xunit.console.exe $t.dll -parallel none -noappdomain) || rc=1
done
[ $rc = 0 ] && echo "ALL TESTS PASSED" || echo "SOME TESTS FAILED"
exit $rc
