#!/bin/bash
# Starts the stand-in server (server.py: outside services on 127.0.0.1 ports 80/443, label printer on
# 9100, rates database on 1433) in the background and waits until its ports answer. Run folder: $STUBS_RUN_DIR (default
# /tmp/stubs-run), holding the data copies, printer.out, server.log and server.pid. Needs root
# (ports below 1024) and the certificate made by ../setup.sh. Already running: left as it is.
HERE=$(cd "$(dirname "$0")" && pwd)
export STUBS_RUN_DIR=${STUBS_RUN_DIR:-/tmp/stubs-run}
RUN=$STUBS_RUN_DIR
if [ -f "$RUN/server.pid" ] && kill -0 "$(cat "$RUN/server.pid")" 2>/dev/null; then
  echo "stand-in server already running (pid $(cat "$RUN/server.pid")), run folder $RUN"
  exit 0
fi
mkdir -p "$RUN"
nohup python3 "$HERE/server.py" >"$RUN/server.log" 2>&1 </dev/null &
PID=$!
echo $PID >"$RUN/server.pid"
for _ in $(seq 1 100); do
  if ! kill -0 $PID 2>/dev/null; then
    echo "stand-in server failed to start:" >&2; cat "$RUN/server.log" >&2; rm -f "$RUN/server.pid"; exit 1
  fi
  up=1
  for port in 80 443 9100 1433; do
    (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null || up=0
  done
  if [ $up = 1 ]; then
    echo "stand-in server running (pid $PID), run folder $RUN, printer file $RUN/printer.out"
    exit 0
  fi
  sleep 0.1
done
echo "stand-in server did not answer on ports 80, 443, 9100, 1433" >&2
kill $PID; rm -f "$RUN/server.pid"; exit 1
