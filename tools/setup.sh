#!/usr/bin/env bash
# Installs what BELVETRO needs, starts PostgreSQL and makes role, database, schema, DSN and WorkPath.
# Safe to run again.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
pkgs="mono-complete mono-fastcgi-server4 nginx-light postgresql unixodbc odbc-postgresql"
if ! dpkg -s $pkgs >/dev/null 2>&1; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $pkgs
fi
ver=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_ctlcluster "$ver" main start 2>/dev/null || true
for _ in $(seq 30); do pg_isready -q && break; sleep 1; done
psql_su() { su postgres -c "psql -v ON_ERROR_STOP=1 -qAt $*"; }
[ "$(psql_su "-c \"SELECT 1 FROM pg_roles WHERE rolname='kokuho'\"")" = 1 ] ||
  psql_su "-c \"CREATE ROLE kokuho LOGIN PASSWORD 'kokuho'\""
[ "$(psql_su "-c \"SELECT 1 FROM pg_database WHERE datname='kokuho'\"")" = 1 ] ||
  psql_su "-c \"CREATE DATABASE kokuho OWNER kokuho ENCODING 'UTF8' TEMPLATE template0\""
PGOPTIONS=--client-min-messages=warning PGPASSWORD=kokuho psql -h localhost -U kokuho -d kokuho -v ON_ERROR_STOP=1 -q -f "$top/db/kokuho.sql"
cp "$top/db/odbc.ini" /etc/odbc.ini
work=$(sed -n 's/.*key="WorkPath" value="\([^"]*\)".*/\1/p' "$top/src/Web.config")
mkdir -p "$work"
