#!/bin/bash
# Builds every part that compiles into out/ (applets into out/Applications/) and runs the tests.
set -e
cd "$(dirname "$0")"
mkdir -p out/Applications
bash stubs/WinApi/build.sh "$PWD/out" "$PWD/out/Applications"
for script in stubs/*/build.sh; do
  [ "$script" = stubs/WinApi/build.sh ] || bash "$script" "$PWD/out"
done
dotnet build RadioComm.slnx -nologo -v:q -m:1 2>&1 | grep -E " error |rror\(s\)|arning\(s\)" | sort -u
[ "${PIPESTATUS[0]}" -eq 0 ]
cp 023_RadioComm/src/StatusLights/*.gif out/
cp 023_RadioComm/src/StatusLights/*.gif out/Applications/
bash tests/run.sh
