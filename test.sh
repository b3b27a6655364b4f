#!/usr/bin/env bash
# Builds and starts the site as start.sh does, runs the tests in tests/ against it over HTTP, then stops it.
set -eu
cd "$(dirname "$0")"
./start.sh > .start.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; wait $server 2>/dev/null || true' EXIT
for _ in $(seq 120); do
    code=$(curl -s -o /dev/null -w '%{http_code}' http://127.0.0.1:8080/admin/securityadmins/edit.aspx || true)
    [ "$code" != 000 ] && [ "$code" != 502 ] && break
    sleep 1
done
dotnet test tests/Tests.vbproj
