#!/usr/bin/env bash
# Builds DriveSight, its stand-ins and its tests, runs the tests under Mono (a display is needed:
# run it under xvfb-run) and closes with the line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/libmpr.so stubs/mpr.c || exit 1
dotnet build tests/DriveSight.Tests -v q -nologo || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
results="$(mktemp -d)/results.xml"
MONO_IOMAP=all PATH="$PWD/stubs:$PATH" LD_LIBRARY_PATH="$PWD/stubs" mono "$runner" tests/DriveSight.Tests/bin/Debug/net48/DriveSight.Tests.dll -xml "$results"
code=$?
python3 - "$results" <<'PY' || code=1
import sys, xml.etree.ElementTree as ET
tests = ET.parse(sys.argv[1]).getroot().iter("test")
results = [t.get("result") for t in tests]
print("%d passed, %d failed" % (results.count("Pass"), results.count("Fail")))
PY
exit $code
