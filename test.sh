#!/usr/bin/env bash
# Builds the site, serves it with ./start.sh, runs the tests against it, then stops it.
set -euo pipefail
cd "$(dirname "$0")"
export PORT=${PORT:-8080}
log=$(mktemp)
./start.sh > "$log" 2>&1 &
host=$!
trap 'kill $host 2>/dev/null; wait $host; rm -f "$log"' EXIT
for _ in $(seq 120); do
    if curl -sf -o /dev/null -u alice:alice-secret "http://127.0.0.1:$PORT/preferences/screenoptionspasswords.aspx"; then break; fi
    if ! kill -0 $host 2>/dev/null; then cat "$log"; exit 1; fi
    sleep 1
done
dotnet test tests/App.Tests --nologo
