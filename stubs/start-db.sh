#!/usr/bin/env bash
# Stand-in for the suite's Oracle server: starts a PostgreSQL 15 cluster on localhost at the port
# of src/INI/初期設定.xml, creates the database and loads src/H1015DK.sql once.
# Does nothing when the server is already up. Run as root or as the postgres user.
set -euo pipefail
here=$(cd "$(dirname "$0")/.." && pwd)
port=$(grep -o 'Port=[0-9]*' "$here/src/INI/初期設定.xml" | cut -d= -f2)
bin=/usr/lib/postgresql/15/bin
data=${H1015DK_PGDATA:-/var/tmp/h1015dk-pg}
as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }
if as_pg "$bin/pg_isready" -q -h localhost -p "$port"; then exit 0; fi
mkdir -p "$data"
[ "$(id -u)" = 0 ] && chown postgres: "$data"
if [ ! -f "$data/PG_VERSION" ]; then
  as_pg "$bin/initdb" -D "$data" -A trust -U postgres -E UTF8 --locale=C.UTF-8 >/dev/null
fi
as_pg "$bin/pg_ctl" -D "$data" -l "$data/server.log" -o "-p $port -k /tmp -c listen_addresses=localhost" -w start >/dev/null
if ! as_pg psql -h localhost -p "$port" -U postgres -tAc "SELECT 1 FROM pg_database WHERE datname = 'h1015dk'" | grep -q 1; then
  as_pg psql -q -h localhost -p "$port" -U postgres -c "CREATE DATABASE h1015dk"
  as_pg psql -q -h localhost -p "$port" -U postgres -d h1015dk -v ON_ERROR_STOP=1 -f - < "$here/src/H1015DK.sql"
fi
