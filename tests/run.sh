#!/bin/bash
# Builds the tests (all, or tests/Common with one part's folder: run.sh 015_PhoneBook) and runs
# them with the xunit console runner under Xvfb and Mono; ends with "N passed, N failed".
set -e
cd "$(dirname "$0")"
PART="$1"
FOLDER="${1:-all}"
OUT="$(cd .. && pwd)/out"
dotnet build Tests.vbproj -nologo -v:q -p:OnlyPart="$PART" 2>&1 | grep -E " error |rror\(s\)" | sort -u
DLL="$OUT/tests/$FOLDER/Tests.dll"
[ -f "$DLL" ] || { echo "0 passed, 1 failed"; exit 1; }
# The runner sits in out/ so that the program's start-up folder is RadioComm's own.
RUNNER="$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)"
cp -u "$RUNNER"/* "$OUT/"
if [ ! -f "$OUT/RadioComm.exe" ] && [ -z "$RC_EXE" ] && [ -f /work/scratch/RadioComm.exe ]; then
  export RC_EXE=/work/scratch/RadioComm.exe
fi
RESULTS="$OUT/tests/$FOLDER/results.xml"
rm -f "$RESULTS"
set +e
MONO_IOMAP=all timeout 1500 xvfb-run -a mono "$OUT/xunit.console.exe" "$DLL" -parallel none -noshadow -xml "$RESULTS" > "$OUT/tests/$FOLDER/run.txt" 2>&1
CODE=$?
set -e
grep -E "\[FAIL\]|Error Message|^\s+(Assert|Expected|Actual|System\.)" -A3 "$OUT/tests/$FOLDER/run.txt" | head -150 || true
if [ -f "$RESULTS" ]; then
  python3 - "$RESULTS" <<'PY'
import sys, xml.etree.ElementTree as ET
r = ET.parse(sys.argv[1]).getroot()
p = f = s = 0
for a in r.iter('assembly'):
    p += int(a.get('passed', 0)); f += int(a.get('failed', 0)) + int(a.get('errors', 0)); s += int(a.get('skipped', 0))
print(f"{p} passed, {f} failed" + (f", {s} skipped" if s else ""))
sys.exit(1 if f else 0)
PY
else
  tail -20 "$OUT/tests/$FOLDER/run.txt"
  echo "0 passed, 1 failed"
  exit 1
fi
[ $CODE -eq 0 ]
