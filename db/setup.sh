#!/usr/bin/env bash
# Starts PostgreSQL, creates the role and database when missing, and loads schema and seeds.
# Run as root; running it twice does no harm.
set -euo pipefail
cd "$(dirname "$0")"
version=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_ctlcluster "$version" main start >/dev/null 2>&1 || pg_ctlcluster "$version" main status >/dev/null
as_postgres() { su postgres -c "psql -v ON_ERROR_STOP=1 -qtA $*"; }
[ "$(as_postgres "-c \"SELECT 1 FROM pg_roles WHERE rolname = 'labelprint'\"")" = 1 ] ||
  as_postgres "-c \"CREATE ROLE labelprint LOGIN PASSWORD 'labelprint'\""
[ "$(as_postgres "-c \"SELECT 1 FROM pg_database WHERE datname = 'labelprint'\"")" = 1 ] ||
  as_postgres "-c \"CREATE DATABASE labelprint OWNER labelprint ENCODING 'UTF8' TEMPLATE template0\""
export PGPASSWORD=labelprint PGOPTIONS="-c client_min_messages=warning"
for f in schema.sql seed.sql; do
  psql -h localhost -U labelprint -d labelprint -v ON_ERROR_STOP=1 -q -f "$f"
done
echo "database labelprint ready"
