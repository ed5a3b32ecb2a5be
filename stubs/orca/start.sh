#!/usr/bin/env bash
# Starts the local PostgreSQL and (re)creates the ORCA database stand-in in it: role orca with
# password orca, database orca, the tables of orca.sql. Run as root.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
service postgresql start >/dev/null
for i in $(seq 30); do pg_isready -q -h 127.0.0.1 && break; sleep 1; done
as_pg() { su postgres -c "$1"; }
as_pg "psql -tAc \"SELECT 1 FROM pg_roles WHERE rolname = 'orca'\"" | grep -q 1 ||
    as_pg "psql -qc \"CREATE ROLE orca LOGIN PASSWORD 'orca'\""
as_pg "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'orca'\"" | grep -q 1 ||
    as_pg "createdb -O orca -E UTF8 -T template0 orca"
PGPASSWORD=orca psql -q -h 127.0.0.1 -U orca -d orca -v ON_ERROR_STOP=1 -f "$here/orca.sql"
