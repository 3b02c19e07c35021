#!/usr/bin/env bash
# The test command: prepares the machine and the database, with the tests' own transfers, starts the site for
# the run (scripts/start.sh), builds and runs the tests, then stops the site.
set -euo pipefail
cd "$(dirname "$0")/.."
trap 'bash scripts/stop.sh' EXIT
bash scripts/start.sh tests/data.sql
dotnet test tests/FennorenTOTransaction.Tests.vbproj
