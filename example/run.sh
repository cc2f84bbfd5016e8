#!/usr/bin/env bash
# Starts the SQL Server stand-in with the schema and the example's data, runs the example against it,
# then stops the stand-in. It builds the solution first.
set -euo pipefail
cd "$(dirname "$0")/.."
out=$(dotnet build Metallica.slnx -nologo -v q) || { echo "$out"; exit 1; }
log=$(mktemp)
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe Metallica/metallica.sql example/data.sql >"$log" 2>&1 &
server=$!
trap 'kill $server; rm -f "$log"' EXIT
until grep -q listening "$log"; do
  kill -0 $server 2>/dev/null || { cat "$log"; exit 1; }
  sleep 0.2
done
mono example/bin/Debug/net48/Example.exe
