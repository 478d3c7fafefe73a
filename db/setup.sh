#!/usr/bin/env bash
# Creates the sample database h2803kc (role h2803kc, password h2803kc) on the local PostgreSQL
# and fills it from db/H2803KC.sql, when it is not there yet. With --reset it is made anew.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
if [ "$(id -u)" = 0 ]; then pg() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -q "$@"; }
else pg() { sudo -u postgres psql -v ON_ERROR_STOP=1 -q "$@"; }; fi

if [ "${1:-}" = "--reset" ]; then pg -c "DROP DATABASE IF EXISTS h2803kc WITH (FORCE)"; fi
if [ -z "$(pg -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'h2803kc'")" ]; then
  pg -c "CREATE ROLE h2803kc LOGIN PASSWORD 'h2803kc'"
fi
if [ -z "$(pg -tAc "SELECT 1 FROM pg_database WHERE datname = 'h2803kc'")" ]; then
  pg -c "CREATE DATABASE h2803kc OWNER h2803kc ENCODING 'UTF8' TEMPLATE template0"
  PGPASSWORD=h2803kc psql -h localhost -U h2803kc -d h2803kc -v ON_ERROR_STOP=1 -q -f "$here/H2803KC.sql"
fi
