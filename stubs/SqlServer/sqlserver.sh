#!/bin/bash
# Stand-in for Microsoft SQL Server (cDAL's SqlClient): starts/stops the TDS listener sqlserver.py on
# 127.0.0.1:14330, which runs each batch on the PostgreSQL database of database/db.sh. Pid in .run/sqlserver.pid.
HERE="$(cd "$(dirname "$0")" && pwd)"
RUN="$(cd "$HERE/../.." && pwd)/.run"
PID="$RUN/sqlserver.pid"
PORT=14330
case "$1" in
start)
  mkdir -p "$RUN"
  if [ -f "$PID" ] && kill -0 "$(cat "$PID")" 2>/dev/null; then exit 0; fi
  nohup /usr/bin/python3 "$HERE/sqlserver.py" >"$RUN/sqlserver.log" 2>&1 &
  echo $! >"$PID"
  for i in $(seq 50); do
    (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null && { echo "SQL Server stand-in on 127.0.0.1:$PORT"; exit 0; }
    kill -0 "$(cat "$PID")" 2>/dev/null || break
    sleep 0.1
  done
  echo "SQL Server stand-in did not start, see $RUN/sqlserver.log" >&2; exit 1 ;;
stop)
  if [ -f "$PID" ]; then kill "$(cat "$PID")" 2>/dev/null; rm -f "$PID"; fi ;;
*)
  echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
