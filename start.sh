#!/bin/bash
# Builds DorlaRen and the stats stand-in, starts the stand-in in the background,
# runs DorlaRen pointed at it on this display, and stops the stand-in when DorlaRen ends.
set -e
cd "$(dirname "$0")"
dotnet build src/DorlaRen.vbproj -nologo -v q
dotnet build stubs/StatsServer/StatsServer.vbproj -nologo -v q
port=${STATS_PORT:-18080}
log=$(mktemp)
mono stubs/StatsServer/bin/Debug/net48/StatsServer.exe "$port" > "$log" 2>&1 &
server=$!
trap 'kill $server 2> /dev/null || true; rm -f "$log"' EXIT
for i in $(seq 50); do grep -q listening "$log" && break; sleep 0.2; done
MONO_IOMAP=all http_proxy=http://127.0.0.1:$port mono src/bin/Debug/net48/DorlaRen.exe
