#!/bin/bash
# Builds DumpExe, the SQL Server stand-in and the tests, then runs the tests under Xvfb against the
# stand-in, started on a free loopback port with a fresh data folder (TEST_SQLSERVER points at it).
set -e
cd "$(dirname "$0")"
dotnet build stubs/SqlServer -nologo -v q
dotnet build tests/DumpExe.Tests -nologo -v q
data=$(mktemp -d)
port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$port" "$data" src/TEST.sql &
server=$!
trap 'kill $server; rm -rf "$data"' EXIT
until (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; do sleep 0.2; done
export TEST_SQLSERVER="127.0.0.1,$port"
xvfb-run -a mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/DumpExe.Tests/bin/Debug/net48/DumpExe.Tests.dll -parallel none | tee "$data/out"
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$data/out" | tail -1 | tr -dc '0-9,')
IFS=, read -r total errors failed skipped <<< "$summary"
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
[ "$total" -gt 0 ] && [ "$((errors + failed))" -eq 0 ]
