#!/usr/bin/env bash
# Builds and starts the site with PostgreSQL (start.sh), runs the tests against it, then stops what it started.
set -euo pipefail
cd "$(dirname "$0")"
export PORT="${PORT:-8080}"
./start.sh &
SITE=$!
trap 'kill $SITE 2>/dev/null; wait $SITE || true' EXIT
for i in $(seq 300); do
    curl -sf -o /dev/null "http://127.0.0.1:$PORT/signin.aspx" && break
    kill -0 $SITE 2>/dev/null || { echo "the site did not start" >&2; exit 1; }
    sleep 1
done
SITE_URL="http://127.0.0.1:$PORT" dotnet test tests/Tests.vbproj
