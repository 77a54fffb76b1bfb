#!/usr/bin/env bash
# Starts the local PostgreSQL cluster, creates the role and database "shopaid" (password "shopaid")
# that the config files name, and loads the schema. Run as root; safe to run again.
set -euo pipefail
cd "$(dirname "$0")"
version=$(ls /etc/postgresql | sort -n | tail -n 1)
pg_ctlcluster "$version" main status >/dev/null || pg_ctlcluster "$version" main start
as_postgres() { su postgres -c "psql -qtA -c \"$1\""; }
[ -n "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'shopaid'")" ] || as_postgres "CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'"
[ -n "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'shopaid'")" ] || as_postgres "CREATE DATABASE shopaid OWNER shopaid"
PGOPTIONS=--client-min-messages=warning PGPASSWORD=shopaid psql -h 127.0.0.1 -U shopaid -d shopaid -v ON_ERROR_STOP=1 -q -f schema.sql
