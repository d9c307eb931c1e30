#!/usr/bin/env bash
# Starts the machine's PostgreSQL 15 and loads the screen's schema and seed (db/) into the database opparam.
set -euo pipefail
cd "$(dirname "$0")/.."
pg_ctlcluster 15 main status >/dev/null 2>&1 || pg_ctlcluster 15 main start
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
SELECT 'CREATE ROLE opparam LOGIN PASSWORD ''opparam''' WHERE NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = 'opparam')\gexec
SELECT 'CREATE DATABASE opparam OWNER opparam' WHERE NOT EXISTS (SELECT 1 FROM pg_database WHERE datname = 'opparam')\gexec
SQL
PGPASSWORD=opparam psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U opparam -d opparam -f db/schema.sql -f db/seed.sql
