#!/bin/sh
# Starts the SQL Server stand-in (localhost,14330; its files in data/), the application server
# (localhost:9595) and the POS terminal, under Xvfb where there is no display. The terminal runs in
# data/, so its customer display and receipt printer are the files data/display.txt and
# data/printer.txt. The stand-in and the server stop when the terminal closes.
set -e
cd "$(dirname "$0")/.."
for p in stubs/SqlServer/SqlServer.vbproj Server/Server.vbproj 003_SyroVo/src/SyroVo.vbproj; do dotnet build "$p" -nologo -v q; done
mkdir -p data
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 14330 data > data/sqlserver.log 2>&1 & SQL=$!
trap 'kill $SQL $SERVER 2>/dev/null' EXIT
until grep -q listening data/sqlserver.log; do kill -0 $SQL; sleep 1; done
mono Server/bin/Debug/net48/Server.exe > data/server.log 2>&1 & SERVER=$!
until grep -q ready data/server.log; do kill -0 $SERVER; sleep 1; done
if [ -z "$DISPLAY" ]; then X="xvfb-run -a"; fi
cd data
$X mono ../003_SyroVo/src/bin/Debug/net48/SyroVo.exe
