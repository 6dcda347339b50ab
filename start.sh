#!/usr/bin/env bash
# Starts the asset module: builds it, starts the SQL Server stand-in (port 14330, databases kept
# in ./data), then runs the program under Mono, on an Xvfb display when none is set.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build stubs/SqlServer/SqlServer.vbproj -v q -nologo || exit 1
dotnet build src/JaltaVan.vbproj -v q -nologo || exit 1
mkdir -p data
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 14330 data src/Database > data/server.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
for i in $(seq 1 100); do grep -q "listening" data/server.log && break; sleep 0.2; done
if [ -n "${DISPLAY:-}" ]; then
    mono src/bin/Debug/net48/JaltaVan.exe
else
    xvfb-run -a -s "-screen 0 1600x1200x24" mono src/bin/Debug/net48/JaltaVan.exe
fi
