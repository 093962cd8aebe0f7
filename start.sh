#!/usr/bin/env bash
# Starts SimplyHome together with the SQL Server stand-in, and stops the stand-in when the
# program closes. The database lives in $SIMPLYHOME_DATA (default ~/.simplyhome).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/SimplyHome.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServerStandIn.vbproj -nologo -v q
data=${SIMPLYHOME_DATA:-$HOME/.simplyhome}
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll --data "$data" &
standin=$!
trap 'kill $standin' EXIT
for _ in $(seq 100); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
mono src/bin/Debug/net48/SimplyHome.exe
