#!/usr/bin/env bash
# Builds and serves the page as start.sh does, then runs the tests against it over HTTP.
set -e
cd "$(dirname "$0")"
./start.sh &
server=$!
trap 'kill $server' EXIT
for i in $(seq 120); do
    kill -0 $server
    curl -s -o /dev/null "http://127.0.0.1:${PORT:-8080}/TV/TVAadharReader.aspx" && break
    sleep 1
done
dotnet test tests
