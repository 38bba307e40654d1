#!/usr/bin/env bash
# Builds every project and runs every test (xunit under mono, windows on Xvfb); the last line
# reads "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build SmartEstate.sln -nologo -v q || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
results="$(mktemp -d)/results.xml"
export MONO_IOMAP=all
# A display of its own: the first free number, used once its socket is there.
display=90
while [ -e "/tmp/.X11-unix/X$display" ] || [ -e "/tmp/.X$display-lock" ]; do display=$((display + 1)); done
Xvfb ":$display" -screen 0 1024x768x24 -nolisten tcp > /dev/null 2>&1 &
xvfb=$!
for _ in $(seq 100); do [ -e "/tmp/.X11-unix/X$display" ] && break; sleep 0.1; done
DISPLAY=":$display" mono "$runner" tests/bin/Debug/net48/SmartEstate.Tests.dll -parallel none -noappdomain -xml "$results"
status=$?
kill "$xvfb"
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
