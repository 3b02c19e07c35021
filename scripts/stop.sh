#!/usr/bin/env bash
# Stops the site that scripts/start.sh started: nginx and fastcgi-mono-server4, by their pid files and, where those
# are gone (a run from another checkout), by their command lines; then waits until they have exited.
for pidfile in /tmp/fennoren-nginx.pid /tmp/fennoren-fastcgi.pid; do
    if [ -f "$pidfile" ]; then
        kill "$(cat "$pidfile")" 2>/dev/null || true
        rm -f "$pidfile"
    fi
done
site='nginx -p .* -c scripts/nginx.conf|fastcgi-mono-server4.exe /applications=/:.* /socket=tcp:127.0.0.1:9000'
pkill -f "$site" || true
for attempt in $(seq 10); do pgrep -f "$site" >/dev/null || break; sleep 1; done
