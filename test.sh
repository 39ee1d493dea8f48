#!/bin/bash
# Builds DorlaRen, the stats stand-in and the tests, then runs every test under Mono
# with the stats stand-in running and the program's HTTP pointed at it.
set -e
cd "$(dirname "$0")"
dotnet build stubs/StatsServer/StatsServer.vbproj -nologo -v q
dotnet build tests/DorlaRen.Tests/DorlaRen.Tests.vbproj -nologo -v q
out=tests/DorlaRen.Tests/bin/Debug/net48
port=${STATS_PORT:-18081}
mono stubs/StatsServer/bin/Debug/net48/StatsServer.exe "$port" > /tmp/dorlaren-stats-test.log 2>&1 &
server=$!
if [ -z "$DISPLAY" ]; then
  Xvfb :91 > /dev/null 2>&1 &
  xvfb=$!
  export DISPLAY=:91
fi
trap 'kill $server ${xvfb:-} 2> /dev/null || true' EXIT
for i in $(seq 50); do grep -q listening /tmp/dorlaren-stats-test.log && break; sleep 0.2; done
export MONO_IOMAP=all http_proxy=http://127.0.0.1:$port
log=$(mktemp)
mono "$out/nunit3-console.exe" "$out/DorlaRen.Tests.dll" --inprocess --noresult | tee "$log"
status=${PIPESTATUS[0]}
sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/tests: \1 passed, \2 failed/p' "$log"
rm -f "$log"
exit $status
