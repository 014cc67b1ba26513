#!/usr/bin/env bash
# Stand-in for the host's database server: starts a local PostgreSQL 15 cluster in a folder of
# its own (initialised on first use), creates the database and loads schema.sql. Safe to run twice.
# Settings: SHOPAID_PGDATA (the folder), SHOPAID_PGPORT (5433, as Helper.GetConnection expects).
set -e
here=$(cd "$(dirname "$0")" && pwd)
data=${SHOPAID_PGDATA:-/tmp/shopaid-pgdata}
port=${SHOPAID_PGPORT:-5433}
bin=${PG_BIN:-/usr/lib/postgresql/15/bin}
# initdb and the server refuse root: as root they run as the postgres user.
as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }

if [ ! -s "$data/PG_VERSION" ]; then
    mkdir -p "$data"
    [ "$(id -u)" = 0 ] && chown postgres "$data"
    as_pg "$bin/initdb" -D "$data" -U postgres --auth=trust --locale=C -E UTF8 >/dev/null
fi
if ! as_pg "$bin/pg_ctl" -D "$data" status >/dev/null; then
    as_pg "$bin/pg_ctl" -D "$data" -l "$data/server.log" -w \
        -o "-p $port -c listen_addresses=localhost -c unix_socket_directories=$data" start >/dev/null
fi
psql="psql -h localhost -p $port -U postgres -v ON_ERROR_STOP=1 -q"
$psql -d postgres -tAc "SELECT 1 FROM pg_database WHERE datname = 'shopaid'" | grep -q 1 ||
    $psql -d postgres -c "CREATE DATABASE shopaid"
$psql -d shopaid -f "$here/schema.sql"
echo "PostgreSQL for shopaid on localhost:$port"
