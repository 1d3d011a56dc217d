#!/bin/bash
# Stops the stand-in server started by start.sh (pid file in $STUBS_RUN_DIR, default /tmp/stubs-run).
RUN=${STUBS_RUN_DIR:-/tmp/stubs-run}
[ -f "$RUN/server.pid" ] || { echo "stand-in server not running"; exit 0; }
PID=$(cat "$RUN/server.pid")
if kill "$PID" 2>/dev/null; then
  for _ in $(seq 1 50); do kill -0 "$PID" 2>/dev/null || break; sleep 0.1; done
  kill -0 "$PID" 2>/dev/null && kill -9 "$PID"
fi
rm -f "$RUN/server.pid"
echo "stand-in server stopped"
