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
pg_ctlcluster 15 main status >/dev/null 2>&1 || pg_ctlcluster 15 main start
bash db/load.sh "$@"
dotnet build src/FennorenTOTransaction.vbproj
