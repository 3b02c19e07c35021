#!/usr/bin/env bash
# The start command: prepares the machine (scripts/prepare.sh: packages, PostgreSQL with db/ loaded, build; any
# SQL files given are loaded after db/), then serves src/ with fastcgi-mono-server4 behind nginx on
# 127.0.0.1:8080. scripts/stop.sh stops the site.
set -euo pipefail
cd "$(dirname "$0")/.."
bash scripts/prepare.sh "$@"
bash scripts/stop.sh
nohup fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 >/tmp/fennoren-fastcgi.log 2>&1 &
nginx -p "$PWD" -c scripts/nginx.conf
for attempt in $(seq 60); do
    if curl -sf -o /dev/null http://127.0.0.1:8080/Test.aspx; then
        echo "Serving http://127.0.0.1:8080/Test.aspx (stop it with: bash scripts/stop.sh)"
        exit 0
    fi
    sleep 1
done
echo "The site did not answer; see /tmp/fennoren-fastcgi.log and /tmp/fennoren-nginx.log" >&2
exit 1
