#!/usr/bin/env bash
# Builds the site and serves it on http://127.0.0.1:8080/ until stopped: fastcgi-mono-server4 runs src/, nginx stands in for IIS.
set -eu
cd "$(dirname "$0")"
dotnet build src/App.vbproj
[ -f src/App_Data/Security.db ] || sqlite3 src/App_Data/Security.db < src/App_Data/Security.sql
mkdir -p .run
trap 'kill $(jobs -p) 2>/dev/null' EXIT
fastcgi-mono-server4 /applications=/:"$PWD/src/" /socket=tcp:127.0.0.1:9000 &
nginx -p "$PWD/" -c stubs/nginx.conf &
wait
