#!/bin/bash
# Starts EvdaRa here: the database, the SQL Server stand-in, the console simulator (COM1 in the
# working folder .run/station), the web and mail stand-ins, the seeded settings, then the program
# under Mono (under xvfb-run where there is no display). Stops what it started when the program ends.
cd "$(dirname "$0")"
source scripts/env.sh
[ -f EvdaRa/bin/Debug/EvdaRa.exe ] || dotnet build EvdaRa.sln -nologo -v q || exit 1
seed_registry
trap '"$ROOT/scripts/services.sh" stop' EXIT
scripts/services.sh start || exit 1
cd .run/station
xvfb=""
[ -z "$DISPLAY" ] && xvfb="xvfb-run -a"
LD_PRELOAD="$ROOT/.run/ptyshim.so" $xvfb mono "$ROOT/EvdaRa/bin/Debug/EvdaRa.exe"
