#!/usr/bin/env bash
# Builds everything and runs the tests on a clean checkout (installs what is missing, starts MariaDB,
# loads db/ into the test database). Prints a closing line "N passed, N failed".
set -uo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
bash "$top/scripts/setup.sh" || exit 1
testdb=${FREIGHT_TEST_DB:-freightTest}
bash "$top/db/load.sh" "$testdb" >/dev/null || exit 1
dotnet build "$top/LansaVex/LansaVex.vbproj" -nologo -v q || exit 1
dotnet build "$top/FreightUI/FreightUI.vbproj" -nologo -v q || exit 1
out=$(mktemp)
MONO_IOMAP=all FREIGHT_TEST_DB=$testdb timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" \
  dotnet test "$top/tests/Tests.vbproj" -nologo 2>&1 | tee "$out"
passed=$(grep -oE 'Passed: +[0-9]+' "$out" | grep -oE '[0-9]+' | tail -1)
failed=$(grep -oE 'Failed: +[0-9]+' "$out" | grep -oE '[0-9]+' | tail -1)
passed=${passed:-0}; failed=${failed:-0}
echo "$passed passed, $failed failed"
! grep -q "Test Run Aborted" "$out" || { echo "the test run was aborted"; exit 1; }
[ "$failed" = 0 ] && [ "$passed" -gt 0 ]
