#!/usr/bin/env bash
# Stops the site that scripts/start.sh started: nginx and fastcgi-mono-server4.
for pidfile in /tmp/fennoren-nginx.pid /tmp/fennoren-fastcgi.pid; do
    if [ -f "$pidfile" ]; then
        kill "$(cat "$pidfile")" 2>/dev/null || true
        rm -f "$pidfile"
    fi
done
