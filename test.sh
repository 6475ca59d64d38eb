#!/usr/bin/env bash
# Starts the site as start.sh does, runs the tests against it, and stops it.
set -euo pipefail
cd "$(dirname "$0")"
export PORT=${PORT:-8080}
export PAGE_URL=http://127.0.0.1:$PORT/EMR/Investigation.aspx
./start.sh &
server=$!
trap 'kill $server; wait $server' EXIT
# The first request compiles nothing but starts the ASP.NET domain, which takes a while.
for _ in $(seq 90); do
    curl -sf -o /dev/null "$PAGE_URL" && break
    sleep 2
done
dotnet test tests/Tests.vbproj
