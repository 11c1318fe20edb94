#!/usr/bin/env bash
# The test command: builds and starts the program with start.sh (on ports of its own), runs the tests against
# it over HTTP, and stops it; fails when a test fails.
set -e
cd "$(dirname "$0")/.."
export PORT=${TEST_PORT:-8181} FASTCGI_PORT=${TEST_FASTCGI_PORT:-9181}
export SITE_URL=http://127.0.0.1:$PORT/SwiftRequest.aspx
./start.sh &
trap 'kill $! 2>/dev/null; wait' EXIT
for i in $(seq 180); do curl -sf -o /dev/null "$SITE_URL" && break; sleep 1; done
dotnet test tests/SwiftRequest.Tests.vbproj -nologo
