#!/usr/bin/env bash
# Starts the local PostgreSQL cluster on 127.0.0.1 when none runs, creates the machines
# database and its user, and loads db/schema.sql.
set -e
cd "$(dirname "$0")/.."
version=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_lsclusters -h | grep -q "^$version main" || pg_createcluster "$version" main
pg_lsclusters -h | grep "^$version main" | grep -q online || pg_ctlcluster "$version" main start
as_postgres() { su postgres -c "psql -v ON_ERROR_STOP=1 -q $*"; }
as_postgres "-tc \"SELECT 1 FROM pg_roles WHERE rolname='machines'\"" | grep -q 1 ||
  as_postgres "-c \"CREATE ROLE machines LOGIN PASSWORD 'machines'\""
as_postgres "-tc \"SELECT 1 FROM pg_database WHERE datname='machines'\"" | grep -q 1 ||
  as_postgres "-c \"CREATE DATABASE machines OWNER machines\""
PGOPTIONS=--client-min-messages=warning PGPASSWORD=machines psql -v ON_ERROR_STOP=1 -q -h 127.0.0.1 -U machines -d machines -f db/schema.sql
