#!/bin/bash
# Stops the scale stand-in started by start.sh (pid file in $STUBS_RUN_DIR, default /tmp/stubs-run);
# the scale removes its port link as it stops.
RUN=${STUBS_RUN_DIR:-/tmp/stubs-run}
[ -f "$RUN/scale.pid" ] || { echo "scale stand-in not running"; exit 0; }
PID=$(cat "$RUN/scale.pid")
if kill "$PID" 2>/dev/null; then
  for _ in $(seq 1 50); do kill -0 "$PID" 2>/dev/null || break; sleep 0.1; done
  kill -0 "$PID" 2>/dev/null && kill -9 "$PID"
fi
rm -f "$RUN/scale.pid"
echo "scale stand-in stopped"
