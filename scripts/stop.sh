#!/usr/bin/env bash
# Stops the site that scripts/start.sh started, from this checkout or another: nginx and fastcgi-mono-server4, found
# by their command lines; then waits until they have exited.
site='nginx -p .* -c scripts/nginx.conf|fastcgi-mono-server4.exe /applications=/:.* /socket=tcp:127.0.0.1:9000'
pkill -f "$site" || true
for attempt in $(seq 10); do pgrep -f "$site" >/dev/null || break; sleep 1; done
