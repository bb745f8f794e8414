#!/bin/bash
# The station's database server: PostgreSQL 15 from Debian on 127.0.0.1:55432, data in .run/pg.
# db.sh start: initdb if missing, start, recreate role/database ps2 and load database/ps2.sql (fresh each time).
# db.sh stop: stop the server.
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
ROOT="$(dirname "$HERE")"
BIN=/usr/lib/postgresql/15/bin
PGDIR="$ROOT/.run/pg"
PORT=55432
# PostgreSQL refuses to run as root: run it as the postgres user then.
if [ "$(id -u)" = 0 ]; then AS="runuser -u postgres --"; else AS=""; fi
PSQL="$BIN/psql -h 127.0.0.1 -p $PORT -v ON_ERROR_STOP=1 -q"

case "$1" in
start)
  mkdir -p "$ROOT/.run"
  # The postgres user can't reach a checkout under a root-only folder: keep the cluster in /var/tmp then.
  if [ -n "$AS" ] && ! $AS test -x "$ROOT/.run" && [ ! -e "$PGDIR" ]; then
    ln -s "$(mktemp -d /var/tmp/evdara-pg.XXXXXX)" "$PGDIR"
  fi
  mkdir -p "$PGDIR"
  PGDIR="$(readlink -f "$PGDIR")"
  [ -n "$AS" ] && chown postgres: "$PGDIR"
  if [ ! -f "$PGDIR/PG_VERSION" ]; then
    $AS $BIN/initdb -D "$PGDIR" -U postgres -A trust -E UTF8 --locale=C.UTF-8 >"$ROOT/.run/pg-initdb.log" 2>&1
  fi
  if ! $AS $BIN/pg_ctl -D "$PGDIR" status >/dev/null 2>&1; then
    $AS $BIN/pg_ctl -D "$PGDIR" -w -l "$PGDIR/server.log" \
      -o "-c listen_addresses=127.0.0.1 -p $PORT -k '' -c fsync=off -c synchronous_commit=off -c full_page_writes=off" start >/dev/null
  fi
  $PSQL -U postgres -d postgres <<'EOF'
SET client_min_messages = warning;
DROP DATABASE IF EXISTS ps2 WITH (FORCE);
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = 'ps2') THEN CREATE ROLE ps2 LOGIN PASSWORD 'ps2'; END IF;
END $$;
CREATE DATABASE ps2 OWNER ps2;
EOF
  $PSQL -U ps2 -d ps2 -f "$HERE/ps2.sql"
  echo "PostgreSQL ready on 127.0.0.1:$PORT, database ps2"
  ;;
stop)
  PGDIR="$(readlink -f "$PGDIR")"
  if [ -f "$PGDIR/postmaster.pid" ]; then
    $AS $BIN/pg_ctl -D "$PGDIR" -w -m fast stop >/dev/null || true
  fi
  ;;
*)
  echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
