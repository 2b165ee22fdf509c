#!/usr/bin/env bash
# Builds App and serves src/ at http://127.0.0.1:8080 (nginx in front of Mono's FastCGI server) until stopped.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj
fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:9000 &
nginx -p "$PWD" -c site/nginx.conf &
trap 'kill $(jobs -p) 2>/dev/null' EXIT
trap exit INT TERM
wait -n
