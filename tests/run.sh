#!/usr/bin/env bash
# The test command: builds the tests, serves the site with ../start.sh on a copy in a temporary
# RUN_DIR, runs the tests against it one at a time, and stops the site.
set -euo pipefail
repo=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$repo/tests/Tests.vbproj" -nologo -v q
export RUN_DIR
RUN_DIR=$(mktemp -d)
"$repo/start.sh" > "$RUN_DIR.log" 2>&1 &
server=$!
trap 'kill -TERM $server; wait $server' EXIT
for i in $(seq 120); do
    curl -sf -o /dev/null http://127.0.0.1:8085/default.aspx && break
    sleep 1
done
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" "$repo/tests/bin/Tests.dll" -parallel none
