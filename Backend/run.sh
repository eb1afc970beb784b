#!/bin/sh
# Starts the SQL Server stand-in (localhost,14330; its files in data/), the application server
# (localhost:9595) and the back office, under Xvfb where there is no display. The stand-in and the
# server stop when the back office closes.
set -e
cd "$(dirname "$0")/.."
for p in stubs/SqlServer/SqlServer.vbproj Server/Server.vbproj Backend/Backend.vbproj; do dotnet build "$p" -nologo -v q; done
mkdir -p data
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 14330 data > data/sqlserver.log 2>&1 & SQL=$!
trap 'kill $SQL $SERVER 2>/dev/null' EXIT
until grep -q listening data/sqlserver.log; do kill -0 $SQL; sleep 1; done
mono Server/bin/Debug/net48/Server.exe > data/server.log 2>&1 & SERVER=$!
until grep -q ready data/server.log; do kill -0 $SERVER; sleep 1; done
if [ -z "$DISPLAY" ]; then X="xvfb-run -a"; fi
$X mono Backend/bin/Debug/net48/Backend.exe
