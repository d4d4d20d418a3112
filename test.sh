#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests -nologo -v quiet
export MONO_IOMAP=all
results=tests/bin/results.xml
status=0
xvfb-run -a mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/bin/Debug/net48/RentabilidadPRL.Tests.dll -parallel none -xml "$results" "$@" || status=$?
python3 -c "import sys, xml.etree.ElementTree as E; a = E.parse(sys.argv[1]).getroot().find('assembly'); print(a.get('passed'), 'passed,', a.get('failed'), 'failed')" "$results"
exit $status
