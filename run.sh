#!/bin/bash
# ./run.sh [画面名]  builds the program and starts it on that screen (取引先マスター when none is given),
#                   with the SQL Server stand-in (stubs/SqlServer) on run/VisualBasic汎用売上帳_SQL.sqlite.
# ./run.sh test     builds everything and runs the tests (on a fresh run/test.sqlite; Xvfb when there is no DISPLAY).
set -e
cd "$(dirname "$0")"
mkdir -p run
export PATH="$PWD/stubs/bin:$PATH"
export ACCESS_STUB_LOG="${ACCESS_STUB_LOG:-$PWD/run/access-stub.log}" DESKTOP_STUB_LOG="${DESKTOP_STUB_LOG:-$PWD/run/desktop-stub.log}"
# Mono opens the folder C:\Photos\PDF (フォルダを開く) as /Photos/PDF: the desktop stand-in stands there too
[ -e /Photos/PDF ] || { mkdir -p /Photos && ln -s "$PWD/stubs/bin/desktop-stub" /Photos/PDF; } 2>/dev/null || true
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
if [ "$1" = test ]; then DB=run/test.sqlite; else DB=run/VisualBasic汎用売上帳_SQL.sqlite; fi
export VB_SQLITE_DB="$PWD/$DB"
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --db "$VB_SQLITE_DB" --schema src/schema.sql > run/sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null' EXIT
for i in $(seq 100); do grep -q listening run/sqlserver.log && break; kill -0 $SERVER || { cat run/sqlserver.log; exit 1; }; sleep 0.2; done
if [ "$1" = test ]; then
  if [ -z "$DISPLAY" ]; then Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 & export DISPLAY=:99; fi
  dotnet test tests/VisualBasic.Tests.vbproj -nologo "${@:2}"
else
  dotnet build src/VisualBasic.vbproj -nologo -v q
  mono src/bin/Debug/net48/VisualBasic汎用売上帳.exe "$@"
fi
