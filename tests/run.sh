#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts the SQL Server stand-in on a fresh data
# folder (on a free port, passed to the tests in TEST_SQL_PORT) and runs every test under Mono and Xvfb.
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build stubs/SqlServer/SqlServer.vbproj -v q -nologo || exit 1
dotnet build tests/JaltaVan.Tests.vbproj -v q -nologo || exit 1
data=$(mktemp -d)
export TEST_SQL_PORT=$(python3 -c "import socket; s=socket.socket(); s.bind(('127.0.0.1', 0)); print(s.getsockname()[1])")
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll $TEST_SQL_PORT "$data" src/Database > "$data/server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$data"' EXIT
for i in $(seq 1 100); do grep -q "listening" "$data/server.log" && break; sleep 0.2; done
runner=$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
xvfb-run -a -s "-screen 0 1600x1200x24" mono "$runner" tests/bin/Debug/net48/JaltaVan.Tests.dll -parallel none | tee "$data/out.txt"
status=${PIPESTATUS[0]}
grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+" "$data/out.txt" | tail -1 |
    awk -F'[:,] *' '{print ($2-$4-$6) " passed, " ($4+$6) " failed"}'
exit $status
