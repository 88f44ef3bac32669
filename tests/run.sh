#!/usr/bin/env bash
# Builds everything and runs all tests: the SQL Server stand-in on a fresh database, the program
# and its tests under Xvfb. Prints "N passed, N failed" and exits non-zero when a test fails.
set -uo pipefail
cd "$(dirname "$0")/.."
root=$(pwd)
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q || exit 1
dotnet build tests/TieDye.Tests/TieDye.Tests.vbproj -nologo -v q || exit 1
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  xvfb=$!
  export DISPLAY=:97
  sleep 1
fi
bash stubs/printer/setup.sh >/dev/null
# TIEDYE_PORT runs the stand-in on another port, which the tests then name (several on a machine).
port=${TIEDYE_PORT:-14330}
[ -n "${TIEDYE_PORT:-}" ] && export TIEDYE_SQL="127.0.0.1,$port"
(echo >/dev/tcp/127.0.0.1/$port) 2>/dev/null && { echo "port $port is in use: stop the server there first"; exit 1; }
db=$(mktemp -d)/TieDyeDb.db
dotnet stubs/SqlServer/bin/SqlServer.dll --db "$db" --schema src/sql/TieDyeDb.sql --port "$port" >"$db.log" 2>&1 &
sql=$!
for i in $(seq 1 60); do grep -q "ready" "$db.log" 2>/dev/null && break; sleep 0.5; done
export MONO_IOMAP=all
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe
# Mono's drawing library (libgdiplus) now and then crashes the process natively; a run that ends
# without its results file (or hangs in its crash report) is run again on the same database, up to three times.
for attempt in 1 2 3; do
  rm -f tests/results.xml
  (cd tests/TieDye.Tests/bin && MONO_DEBUG=no-gdb-backtrace timeout 300 mono "$runner" TieDye.Tests.dll -noshadow -parallel none -xml "$root/tests/results.xml" "$@" 2>&1 | tee "$root/tests/output.txt")
  [ -f tests/results.xml ] && break
  echo "test runner crashed (attempt $attempt)"
done
kill $sql 2>/dev/null; [ -n "${xvfb:-}" ] && kill $xvfb 2>/dev/null
total=$(grep -o 'total="[0-9]*"' tests/results.xml | head -1 | grep -o '[0-9]*')
failed=$(grep -o 'failed="[0-9]*"' tests/results.xml | head -1 | grep -o '[0-9]*')
errors=$(grep -o 'errors="[0-9]*"' tests/results.xml | head -1 | grep -o '[0-9]*')
skipped=$(grep -o 'skipped="[0-9]*"' tests/results.xml | head -1 | grep -o '[0-9]*')
failed=$(( ${failed:-1} + ${errors:-0} ))
passed=$(( ${total:-0} - failed - ${skipped:-0} ))
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "${total:-0}" -gt 0 ]
