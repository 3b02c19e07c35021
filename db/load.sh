#!/usr/bin/env bash
# Creates the role and the database "shopaid" on this machine's PostgreSQL (127.0.0.1) and loads db/ into it
# afresh, then any further SQL files given. Run as root, with PostgreSQL started.
set -euo pipefail
here=$(dirname "$0")
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
SET client_min_messages = warning;
DO $$ BEGIN
    IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid') THEN
        CREATE ROLE shopaid LOGIN PASSWORD 'shopaid';
    END IF;
END $$;
DROP DATABASE IF EXISTS shopaid WITH (FORCE);
CREATE DATABASE shopaid OWNER shopaid;
SQL
for file in "$here/schema.sql" "$here/data.sql" "$@"; do
    PGPASSWORD=shopaid psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U shopaid -d shopaid -f "$file"
done
