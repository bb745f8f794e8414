#!/bin/bash
# Stands in for the tank gauge console on the serial port: starts/stops console_sim.py behind a pty linked as <dir>/COM1.
# usage: console.sh start|stop [dir] [datafile]
#   dir: where the COM1 link goes (the working folder of the program or tests; default: the current folder)
#   datafile: default console-data.json beside this script
# Also builds the LD_PRELOAD shim .run/ptyshim.so that Mono's SerialPort.Open needs on a pty: run the program or
# tests with LD_PRELOAD=<repo>/.run/ptyshim.so (printed by a start at a terminal). Pids and the log go to .run/ (one set per dir).
HERE="$(cd "$(dirname "$0")" && pwd)"
RUN="$(cd "$HERE/../.." && pwd)/.run"
DIR="$(mkdir -p "${2:-.}" && cd "${2:-.}" && pwd)"
DATA="$(realpath "${3:-$HERE/console-data.json}")"
TAG="console$(echo "$DIR" | tr '/' '_')"
mkdir -p "$RUN/logs"
stop() {
  for p in "$RUN/$TAG.sim.pid" "$RUN/$TAG.socat.pid"; do
    [ -f "$p" ] && kill "$(cat "$p")" 2>/dev/null
    rm -f "$p"
  done
  for i in $(seq 20); do [ -e "$DIR/COM1" ] || break; sleep 0.1; done
  [ -L "$DIR/COM1" ] && rm -f "$DIR/COM1"
}
case "$1" in
start)
  stop
  if [ ! -f "$RUN/ptyshim.so" ] || [ "$HERE/ptyshim.c" -nt "$RUN/ptyshim.so" ]; then
    gcc -shared -fPIC -O2 -o "$RUN/ptyshim.so.$$" "$HERE/ptyshim.c" -ldl && mv -f "$RUN/ptyshim.so.$$" "$RUN/ptyshim.so" || exit 1
  fi
  socat PTY,link="$DIR/COM1",raw,echo=0 \
    EXEC:"/usr/bin/python3 -u '$HERE/console_sim.py' '$DATA' '$RUN/$TAG.sim.pid'" </dev/null >/dev/null 2>>"$RUN/logs/$TAG.log" &
  echo $! >"$RUN/$TAG.socat.pid"
  for i in $(seq 50); do
    [ -e "$DIR/COM1" ] && [ -s "$RUN/$TAG.sim.pid" ] && { [ -t 1 ] && echo "Mono opens the pty with LD_PRELOAD=$RUN/ptyshim.so"; exit 0; }
    sleep 0.1
  done
  echo "console simulator did not start, see $RUN/logs/$TAG.log" >&2; stop; exit 1 ;;
stop)
  stop ;;
*)
  echo "usage: $0 start|stop [dir] [datafile]" >&2; exit 2 ;;
esac
