#!/usr/bin/env bash
# Builds the site, starts it as start.sh does, runs the tests against it, then stops it.
set -eu
cd "$(dirname "$0")"
export PORT=${PORT:-8080}
export FEATURE_ACCESS_URL=http://127.0.0.1:$PORT/admin/featureaccess/Default.aspx
./start.sh &
HOST=$!
trap 'kill $HOST; wait $HOST' EXIT
for _ in $(seq 60); do
    curl -sf -o /dev/null "$FEATURE_ACCESS_URL" && break
    sleep 1
done
dotnet test tests/Tests.vbproj
