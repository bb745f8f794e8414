#!/bin/bash
# Builds everything, starts the database and the stand-ins, runs all the tests under Mono, stops what it started.
set -e
cd "$(dirname "$0")"
source scripts/env.sh
dotnet build EvdaRa.sln -nologo -v q
seed_registry
trap 'scripts/services.sh stop' EXIT
scripts/services.sh start
runner="$NUGET_PACKAGES/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
status=0
LD_PRELOAD="$ROOT/.run/ptyshim.so" xvfb-run -a mono "$runner" tests/CSharpTests/bin/Debug/CSharpTests.dll tests/VBTests/bin/Debug/VBTests.dll -parallel none -xml .run/results.xml || status=$?
# The plain closing line: N passed, N failed.
python3 -c "import xml.etree.ElementTree as E; a=E.parse('.run/results.xml').getroot().findall('assembly'); print('%d passed, %d failed' % (sum(int(x.get('passed')) for x in a), sum(int(x.get('failed')) + int(x.get('errors')) for x in a)))"
exit $status
