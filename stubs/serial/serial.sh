#!/usr/bin/env bash
# Stand-in for a serial device: a socat pseudo-terminal pair and an LD_PRELOAD shim (shim.c).
#   serial.sh start  builds the shim, links PORT (default /dev/ttyUSB90) for the program and
#                    PEER (default /tmp/nmea-peer) to read what it writes; prints the shim's path
#   serial.sh stop   stops the pair
# Start the program with LD_PRELOAD set to the printed shim so that Mono's SerialPort.Open
# accepts the pty.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
PORT=${PORT:-/dev/ttyUSB90}
PEER=${PEER:-/tmp/nmea-peer}
PIDFILE=${PIDFILE:-/tmp/nmea-serial.pid}
case "${1:-}" in
start)
    [ "$here/shim.so" -nt "$here/shim.c" ] || gcc -shared -fPIC -O2 -o "$here/shim.so" "$here/shim.c" -ldl
    socat pty,raw,echo=0,link="$PORT" pty,raw,echo=0,link="$PEER" >/dev/null 2>&1 &
    echo $! > "$PIDFILE"
    for _ in $(seq 50); do [ -e "$PORT" ] && [ -e "$PEER" ] && break; sleep 0.1; done
    [ -e "$PORT" ] || { echo "socat did not make $PORT" >&2; exit 1; }
    echo "$here/shim.so"
    ;;
stop)
    [ -f "$PIDFILE" ] && kill "$(cat "$PIDFILE")" 2>/dev/null || true
    rm -f "$PIDFILE"
    ;;
*)
    echo "usage: $0 start|stop" >&2
    exit 2
    ;;
esac
