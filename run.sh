#!/bin/bash
# Starts DumpExe on the X display in DISPLAY, after the SQL Server stand-in (stubs/SqlServer) on
# 127.0.0.1:14330, where src/App.config points the program; the databases are kept in ./data.
set -e
cd "$(dirname "$0")"
dotnet build stubs/SqlServer -nologo -v q
dotnet build src -nologo -v q
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 14330 data src/TEST.sql &
server=$!
trap 'kill $server' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null; do sleep 0.2; done
mono src/bin/Debug/net48/DumpExe.exe
