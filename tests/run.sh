#!/usr/bin/env bash
# The test command: prepares the machine and the database, with the tests' own transfers, then builds and runs
# the tests.
set -euo pipefail
cd "$(dirname "$0")/.."
bash scripts/prepare.sh tests/data.sql
dotnet test tests/FennorenTOTransaction.Tests.vbproj
