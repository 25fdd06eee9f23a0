#!/bin/bash
# Starts this machine's PostgreSQL and, where it is missing, makes the h1208mt database from
# schema.sql and data.sql. Run as root.
set -e
here=$(cd "$(dirname "$0")" && pwd)
pg_lsclusters -h | while read -r ver name _; do pg_ctlcluster "$ver" "$name" start 2>/dev/null || true; done
sql() { su postgres -c "psql -qtA -c \"$1\""; }
[ "$(sql "SELECT 1 FROM pg_roles WHERE rolname = 'h1208mt'")" = 1 ] || sql "CREATE ROLE h1208mt LOGIN PASSWORD 'h1208mt'"
if [ "$(sql "SELECT 1 FROM pg_database WHERE datname = 'h1208mt'")" != 1 ]; then
    sql "CREATE DATABASE h1208mt OWNER h1208mt ENCODING 'UTF8' TEMPLATE template0"
    PGPASSWORD=h1208mt psql -q -h localhost -U h1208mt -d h1208mt -f "$here/schema.sql" -f "$here/data.sql"
fi
