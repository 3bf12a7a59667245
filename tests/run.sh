#!/bin/bash
# Builds and runs the tests: each part's folder (tests/015_PhoneBook ...) with tests/Common as an
# assembly of its own, under the xunit console runner with Xvfb and Mono. "run.sh PART" runs one
# part. Ends with "N passed, N failed".
cd "$(dirname "$0")"
OUT="$(cd .. && pwd)/out"
PARTS="$1"
[ -n "$PARTS" ] || PARTS=$(ls -d */ | tr -d / | grep -v '^Common$')
# The runner sits in out/ so that the program's start-up folder is RadioComm's own; it comes from
# the user's NuGet folder, where the first build of the tests restores it.
NUGET_HOME=~
RUNNER="$NUGET_HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48"
# A stray out/tests/Tests.dll would be taken for every part's own under MONO_IOMAP=all.
rm -f "$OUT/tests/Tests.dll"
# Settings (the registry) and file-dialog memory start empty in a home of the tests' own.
export HOME="$OUT/tests/home"
rm -rf "$HOME"; mkdir -p "$HOME"
# "passed failed" of the part's last run: from results.xml, or, where Mono crashed while the
# runner wrote it, from the summary the runner printed before; nothing where neither is there.
counts() {
  python3 - "$DIR/results.xml" "$DIR/run.txt" <<'PY'
import re, sys, xml.etree.ElementTree as ET
try:
    p = f = 0
    for a in ET.parse(sys.argv[1]).getroot().iter('assembly'):
        p += int(a.get('passed', 0)); f += int(a.get('failed', 0)) + int(a.get('errors', 0))
    print(p, f)
except Exception:
    try:
        m = re.search(r"Total: (\d+), Errors: (\d+), Failed: (\d+), Skipped: (\d+)", open(sys.argv[2]).read())
        t, e, f, s = map(int, m.groups())
        print(t - f - s, f + e)
    except Exception:
        pass
PY
}
PASSED=0; FAILED=0
for PART in $PARTS; do
  echo "== $PART"
  DIR="$OUT/tests/$PART"
  # A stale run.txt would give a part that no longer builds the counts of its last run.
  rm -f "$DIR/results.xml" "$DIR/run.txt"
  COUNTS=
  HOME="$NUGET_HOME" dotnet build Tests.vbproj -nologo -v:q -p:OnlyPart="$PART" 2>&1 | grep -E " error " | sort -u
  [ -d "$RUNNER" ] && cp -u "$RUNNER"/* "$OUT/"
  if [ -f "$DIR/Tests.dll" ]; then
    # Tests run in an AppDomain of their own; where Mono fails while unloading it (forms left to
    # the finalizer), the part runs again in the runner's own domain, and again (up to four times) where Mono's
    # native graphics library crashes the run (it does now and then while forms are built).
    for DOMAIN in -noshadow -noappdomain -noappdomain -noappdomain -noappdomain; do
      MONO_IOMAP=all timeout 180 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$OUT/xunit.console.exe" "$DIR/Tests.dll" -parallel none $DOMAIN -xml "$DIR/results.xml" > "$DIR/run.txt" 2>&1
      COUNTS=$(counts)
      [ -n "$COUNTS" ] && break
    done
    grep -E "\[FAIL\]" -A6 "$DIR/run.txt" | head -60
  fi
  # A part that gave no counts shows how its last run ended.
  [ -n "$COUNTS" ] || { grep -v "^  at " "$DIR/run.txt" 2>/dev/null | tail -15; COUNTS="0 1"; }
  set -- $COUNTS
  echo "$PART: $1 passed, $2 failed"
  PASSED=$((PASSED + $1)); FAILED=$((FAILED + $2))
done
echo "$PASSED passed, $FAILED failed"
[ "$FAILED" -eq 0 ]
