#!/bin/bash
# Starts/stops the stand-in for the outside web services (127.0.0.1:18080, the http_proxy target) and the SMTP sink (127.0.0.1:2525).
HERE="$(cd "$(dirname "$0")" && pwd)"
RUN="$HERE/../../.run"
mkdir -p "$RUN/logs"
case "$1" in
start)
  [ -f "$RUN/web.pid" ] && kill -0 "$(cat "$RUN/web.pid")" 2>/dev/null && exit 0
  # The certificate of the HTTPS hosts, trusted in Mono's store of this HOME.
  [ -f "$RUN/web-cert.pem" ] || { openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=updates.example \
    -addext "subjectAltName=DNS:updates.example,DNS:www.soporte.example" -keyout "$RUN/web-key.pem" -out "$RUN/web-cert.pem" 2>/dev/null \
    && cert-sync --quiet --user "$RUN/web-cert.pem" >/dev/null; } || exit 1
  [ "$RUN/actualizador.exe" -nt "$HERE/actualizador.cs" ] || mcs -out:"$RUN/actualizador.exe" "$HERE/actualizador.cs" >/dev/null || exit 1
  python3 -W ignore "$HERE/web.py" >"$RUN/logs/web.log" 2>&1 &
  echo $! >"$RUN/web.pid"
  for i in $(seq 50); do
    (exec 3<>/dev/tcp/127.0.0.1/18080) 2>/dev/null && (exec 3<>/dev/tcp/127.0.0.1/2525) 2>/dev/null && exit 0
    sleep 0.1
  done
  echo "web stand-in did not start, see $RUN/logs/web.log" >&2; exit 1 ;;
stop)
  [ -f "$RUN/web.pid" ] && kill "$(cat "$RUN/web.pid")" 2>/dev/null
  rm -f "$RUN/web.pid" ;;
*)
  echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
