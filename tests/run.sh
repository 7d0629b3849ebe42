#!/usr/bin/env bash
# Builds everything, starts the SQL Server stand-in on a fresh database made from Pubs.sql (port 14331,
# as the test projects' App.config say) and an X display for the forms (Xvfb), and runs every test.
# Xvfb runs with -noreset: a short client that leaves first would reset it while the forms connect.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build Ch4JobsDB.slnx
data=$(mktemp -d)
dotnet stubs/PubsServer/bin/Debug/net10.0/PubsServer.dll 14331 "$data/Pubs.db" 002_Ch4JobsDB/src/Pubs.sql &
server=$!
Xvfb -displayfd 3 -nolisten tcp -noreset 3>"$data/display" 2>/dev/null &
display=$!
trap 'kill $server $display; rm -rf "$data"' EXIT
for _ in $(seq 100); do [ -s "$data/display" ] && (exec 3<>/dev/tcp/127.0.0.1/14331) 2>/dev/null && break; sleep 0.2; done
DISPLAY=:$(cat "$data/display") dotnet test Ch4JobsDB.slnx --no-build
