#!/bin/bash
# Starts the scale stand-in (scale.py) in the background: a pseudo-terminal linked as PORT (default
# /dev/ttyUSB9) answering "W" with WEIGHT hundredths of a pound (default 263: 2 lb 11 oz). Builds the
# LD_PRELOAD library that lets Mono's SerialPort open it: run mono with
#   LD_PRELOAD=$STUBS_RUN_DIR/libptymodem.so   (default /tmp/stubs-run/libptymodem.so)
# Run folder: $STUBS_RUN_DIR (scale.pid, scale.log). Needs root (the link in /dev). A scale already
# running is stopped first, so the weight and port given here hold.
# usage: start.sh [WEIGHT] [PORT]
HERE=$(cd "$(dirname "$0")" && pwd)
export STUBS_RUN_DIR=${STUBS_RUN_DIR:-/tmp/stubs-run}
RUN=$STUBS_RUN_DIR
WEIGHT=${1:-263}
PORT=${2:-/dev/ttyUSB9}
mkdir -p "$RUN"
if [ ! -f "$RUN/libptymodem.so" ] || [ "$HERE/ptymodem.c" -nt "$RUN/libptymodem.so" ]; then
  gcc -shared -fPIC -O2 -o "$RUN/libptymodem.so" "$HERE/ptymodem.c" -ldl || exit 1
fi
"$HERE/stop.sh" >/dev/null
nohup python3 "$HERE/scale.py" "$WEIGHT" "$PORT" >"$RUN/scale.log" 2>&1 </dev/null &
PID=$!
echo $PID >"$RUN/scale.pid"
for _ in $(seq 1 50); do
  if ! kill -0 $PID 2>/dev/null; then
    echo "scale stand-in failed to start:" >&2; cat "$RUN/scale.log" >&2; rm -f "$RUN/scale.pid"; exit 1
  fi
  if [ -L "$PORT" ] && [ -e "$PORT" ]; then
    echo "scale stand-in running (pid $PID) on $PORT, weight $WEIGHT; mono needs LD_PRELOAD=$RUN/libptymodem.so"
    exit 0
  fi
  sleep 0.1
done
echo "scale stand-in did not make $PORT" >&2
kill $PID; rm -f "$RUN/scale.pid"; exit 1
