#!/bin/bash
# Builds the page and the tests, serves the page on a free port of 127.0.0.1, runs the tests against it
# and stops the site again.
set -e
cd "$(dirname "$0")"
PORT=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
export FCGI_PORT=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
dotnet build tests/SystemSettings.Tests -nologo -v q
./start-site.sh "$PORT" > site.log 2>&1 &
SITE_PID=$!
trap 'kill $SITE_PID 2>/dev/null; wait $SITE_PID 2>/dev/null || true' EXIT
export SITE_URL="http://127.0.0.1:$PORT"
for i in $(seq 1 120); do
    curl -sf -o /dev/null "$SITE_URL/admin/systemsettings/Default.aspx" && break
    sleep 1
done
dotnet test tests/SystemSettings.Tests --no-build "$@"
