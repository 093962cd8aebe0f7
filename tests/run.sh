#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, starts the SQL Server stand-in on a fresh data
# folder, runs the tests under Mono and Xvfb, then stops the stand-in.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build stubs/SqlServer/SqlServerStandIn.vbproj -nologo -v q
dotnet build tests/SimplyHome.Tests/SimplyHome.Tests.vbproj -nologo -v q

export SIMPLYHOME_DATA=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll --data "$SIMPLYHOME_DATA" &
standin=$!
trap 'kill $standin; rm -rf "$SIMPLYHOME_DATA"' EXIT
for _ in $(seq 100); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done

status=0
timeout 900 xvfb-run -a -s "-screen 0 1280x1024x24" mono tests/SimplyHome.Tests/bin/Debug/net48/xunit.console.exe \
  tests/SimplyHome.Tests/bin/Debug/net48/SimplyHome.Tests.dll -noappdomain | tee /tmp/simplyhome-tests.log || status=$?
awk '/Total: [0-9]+, Errors/ { gsub(",", ""); print "tests: " $3 - $5 - $7 - $9 " passed, " $5 + $7 " failed" }' /tmp/simplyhome-tests.log
exit $status
