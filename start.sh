#!/usr/bin/env bash
# Builds when needed, then serves the site at http://127.0.0.1:8085/ with fastcgi-mono-server4
# (127.0.0.1:9085) behind nginx, on a copy of the site and its data file in RUN_DIR (default
# /tmp/main-page-run), so a run never changes a tracked file. Ctrl-C stops both.
set -euo pipefail
repo=$(cd "$(dirname "$0")" && pwd)
run=${RUN_DIR:-/tmp/main-page-run}

dotnet build "$repo/src/App.vbproj" -nologo -v q
rm -rf "$run"
mkdir -p "$run/site" "$run/logs" "$run/tmp"
cp -r "$repo/src/web.config" "$repo/src/bin" "$repo/src/images" "$repo/src/App_Data" "$run/site/"

fastcgi-mono-server4 /applications=/:"$run/site" /socket=tcp:127.0.0.1:9085 > "$run/logs/fastcgi.log" 2>&1 &
fastcgi=$!
nginx -p "$run/" -e "$run/logs/nginx-error.log" -c "$repo/deploy/nginx.conf" &
web=$!
trap 'kill $fastcgi $web 2>/dev/null; wait' EXIT
trap 'exit 0' INT TERM
echo "Serving http://127.0.0.1:8085/ (sign in: http://127.0.0.1:8085/signin.aspx?UserID=admin)"
wait
