#!/bin/bash
# start|stop: the database, the SQL Server stand-in, the console simulator and the web and mail stand-ins.
cd "$(dirname "$0")/.."
mkdir -p .run
services="database/db.sh stubs/SqlServer/sqlserver.sh stubs/Console/console.sh stubs/Web/web.sh"
if [ "$1" = start ]; then
    for s in $services; do
        [ -x "$s" ] && { "$s" start || exit 1; }
    done
else
    for s in $(echo $services | tr ' ' '\n' | tac); do
        [ -x "$s" ] && "$s" stop
    done
fi
exit 0
