#!/usr/bin/env bash
# Builds every project and runs every test (xunit under mono, windows under Xvfb); the last line
# reads "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build SmartEstate.sln -nologo -v q || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
results="$(mktemp -d)/results.xml"
export MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1024x768x24" mono "$runner" tests/bin/Debug/net48/SmartEstate.Tests.dll -parallel none -noappdomain -xml "$results"
status=$?
python3 - "$results" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    tests = ET.parse(sys.argv[1]).getroot().iter('test')
    results = [t.get('result') for t in tests]
except Exception:
    results = []
print(f"{results.count('Pass')} passed, {len(results) - results.count('Pass') - results.count('Skip')} failed")
PY
exit $status
