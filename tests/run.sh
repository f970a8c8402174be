#!/usr/bin/env bash
# Builds GalleRen and its tests, starts the stand-ins and runs every test under Xvfb; the last
# line says how many passed and failed.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/GalleRen.Tests.vbproj -nologo -v q
out="$PWD/tests/bin/Debug/net48"
. stubs/standins.sh "$out"
cd "$out"
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" bash -c 'openbox & exec mono nunit3-console.exe GalleRen.Tests.exe --inprocess --noresult "$@"' tests "$@" | tee console.log
status=${PIPESTATUS[0]}
summary=$(grep -m1 "Test Count:" console.log)
passed=$(sed -n 's/.*Passed: \([0-9]*\).*/\1/p' <<< "$summary")
failed=$(sed -n 's/.*Failed: \([0-9]*\).*/\1/p' <<< "$summary")
echo "${passed:-0} passed, ${failed:-0} failed"
[ "$status" -eq 0 ] && [ -n "$summary" ]
