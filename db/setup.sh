#!/bin/bash
# Installs, starts and prepares the PostgreSQL database that DSsource reads: the role and database
# dssource (password dssource) and the Department table of src/Department.sql. Run as root; idempotent.
set -e
cd "$(dirname "$0")/.."
if ! ls /usr/lib/postgresql/*/bin/postgres >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y postgresql
fi
version=$(ls /usr/lib/postgresql | sort -V | tail -n 1)
pg_lsclusters -h | grep -q "^$version main " || pg_createcluster "$version" main
pg_ctlcluster "$version" main status >/dev/null || pg_ctlcluster "$version" main start
as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -tAc "$1"; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'dssource'")" = 1 ] ||
    as_postgres "CREATE ROLE dssource LOGIN PASSWORD 'dssource'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'dssource'")" = 1 ] ||
    as_postgres "CREATE DATABASE dssource OWNER dssource"
PGPASSWORD=dssource PGOPTIONS="-c client_min_messages=warning" psql -h localhost -U dssource -d dssource -v ON_ERROR_STOP=1 -q -f src/Department.sql
