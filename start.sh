#!/usr/bin/env bash
# Starts TieDye as a user starts it: the printer and SQL Server stand-ins first, then the program
# under Mono on the current DISPLAY. The database lives in ~/.tiedye/TieDyeDb.db (delete it to
# start afresh).
set -u
cd "$(dirname "$0")"
root=$(pwd)
[ -f src/bin/TieDye.exe ] || dotnet build src/TieDye.vbproj -nologo -v q || exit 1
[ -f stubs/SqlServer/bin/SqlServer.dll ] || dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q || exit 1
bash stubs/printer/setup.sh
mkdir -p ~/.tiedye
dotnet stubs/SqlServer/bin/SqlServer.dll --db ~/.tiedye/TieDyeDb.db --schema src/sql/TieDyeDb.sql >~/.tiedye/sqlserver.log 2>&1 &
sql=$!
for i in $(seq 1 60); do grep -q "ready" ~/.tiedye/sqlserver.log 2>/dev/null && break; sleep 0.5; done
cd src/bin
MONO_IOMAP=all mono TieDye.exe
kill $sql 2>/dev/null
