#!/usr/bin/env bash
# Brings up the PostgreSQL database `test` on localhost for the program and the tests:
# starts a cluster of the project's own when none answers, then creates the database
# and loads src/schema.sql when the database is missing. Safe to run again.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
data=${PGDATA_DIR:-/var/tmp/backend-pgdata}
bin=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)
as_postgres() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }

# Starts (first creating) a cluster in folder $1, its socket in that folder too.
start() {
    if [ ! -s "$1/PG_VERSION" ]; then
        mkdir -p "$1"
        [ "$(id -u)" = 0 ] && chown postgres "$1"
        as_postgres "$bin/initdb" -D "$1" -U postgres --auth=trust >/dev/null
    fi
    as_postgres "$bin/pg_ctl" -D "$1" -l "$1/server.log" -o "-c listen_addresses=localhost -k $1" -w start >/dev/null
}

if ! pg_isready -q -h localhost; then
    # A server that this shell can't reach (another sandbox's) may hold the folder: then a new one.
    start "$data" || start "$(mktemp -d /var/tmp/backend-pgdata.XXXXXX)"
fi

if ! psql -h localhost -U postgres -tAc "SELECT 1 FROM pg_database WHERE datname = 'test'" | grep -q 1; then
    psql -h localhost -U postgres -qc "CREATE DATABASE test"
    psql -h localhost -U postgres -d test -q -v ON_ERROR_STOP=1 -f "$here/src/schema.sql"
fi
