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
    # A server that doesn't answer (stopped, or without its socket) is killed, and the lock files and socket that it,
    # or a machine restored from a snapshot, left behind are dropped, so that the start neither skips nor refuses.
    pkill -KILL -u postgres -x postgres || true
    for attempt in $(seq 10); do pgrep -u postgres -x postgres >/dev/null || break; sleep 1; done
    rm -f /var/lib/postgresql/15/main/postmaster.pid /var/run/postgresql/15-main.pid \
        /var/run/postgresql/.s.PGSQL.5432 /var/run/postgresql/.s.PGSQL.5432.lock
    pg_ctlcluster 15 main start || true
    for attempt in $(seq 30); do pg_isready -q && break; sleep 1; done
    pg_isready
fi
bash db/load.sh "$@"
dotnet build src/FennorenTOTransaction.vbproj
