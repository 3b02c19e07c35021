#!/usr/bin/env bash
# Installs the Debian packages that are missing, starts PostgreSQL, loads db/ (then any SQL files given) and
# builds the module into src/bin/. Run as root from anywhere.
set -euo pipefail
cd "$(dirname "$0")/.."
missing=()
for package in mono-complete mono-fastcgi-server4 nginx-light postgresql curl; do
    dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y "${missing[@]}"
fi
if ! pg_isready -q; then
    # A server that is starting gets a few seconds. One that still doesn't answer (stopped, or without its socket) is
    # killed, and the lock files and socket that a killed server or a machine restored from a snapshot leaves behind
    # are dropped, so that the start neither skips nor refuses.
    for attempt in $(seq 5); do pgrep -u postgres -x postgres >/dev/null && ! pg_isready -q -t 1 || break; sleep 1; done
    if ! pg_isready -q; then
        pkill -KILL -u postgres -x postgres || true
        for attempt in $(seq 10); do pgrep -u postgres -x postgres >/dev/null || break; sleep 1; done
        rm -f /var/lib/postgresql/15/main/postmaster.pid /var/run/postgresql/15-main.pid \
            /var/run/postgresql/.s.PGSQL.5432 /var/run/postgresql/.s.PGSQL.5432.lock
        pg_ctlcluster 15 main start || true
        for attempt in $(seq 30); do pg_isready -q && break; sleep 1; done
        pg_isready
    fi
fi
bash db/load.sh "$@"
dotnet build src/FennorenTOTransaction.vbproj
