#!/bin/bash
# start|stop: the database, the SQL Server stand-in, the console simulator (COM1 in the program's
# working folder .run/station) and the web and mail stand-ins.
cd "$(dirname "$0")/.."
mkdir -p .run
if [ "$1" = start ]; then
    database/db.sh start && stubs/SqlServer/sqlserver.sh start && stubs/Console/console.sh start .run/station >/dev/null && stubs/Web/web.sh start
else
    stubs/Web/web.sh stop; stubs/Console/console.sh stop .run/station; stubs/SqlServer/sqlserver.sh stop; database/db.sh stop
fi
