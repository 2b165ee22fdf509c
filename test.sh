#!/usr/bin/env bash
# Starts the site as start.sh does, runs the page's tests against it, then stops the site.
set -e
cd "$(dirname "$0")"
bash start.sh &
site=$!
trap 'kill $site' EXIT
until curl -sf -o /dev/null http://127.0.0.1:8080/img/Right.png; do kill -0 $site; sleep 1; done
dotnet test tests/App.Tests.vbproj
