#!/usr/bin/env bash
# Prepares the local PostgreSQL database used in place of SQL Server.
# Usage: db/setup.sh [--reset]
#   Starts the PostgreSQL cluster if needed, creates the role and database
#   "lanvedex" if missing and loads db/[0-9]*.sql into a newly created database.
#   --reset drops and recreates the database, then loads the scripts again.
set -euo pipefail

DB_NAME=lanvedex
DB_USER=lanvedex
DB_PASS=lanvedex
DB_HOST=127.0.0.1
DB_PORT=5432

RESET=0
for arg in "$@"; do
    case "$arg" in
        --reset) RESET=1 ;;
        -h|--help) sed -n '2,6p' "$0"; exit 0 ;;
        *) echo "unknown argument: $arg" >&2; exit 2 ;;
    esac
done

here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"

# Newest installed PostgreSQL version, e.g. 15.
PG_VER="$(ls /usr/lib/postgresql 2>/dev/null | sort -V | tail -n 1)"
if [ -z "$PG_VER" ]; then
    echo "PostgreSQL is not installed (apt-get install -y postgresql)" >&2
    exit 1
fi

as_postgres() {
    if command -v runuser >/dev/null 2>&1; then
        runuser -u postgres -- "$@"
    else
        su postgres -s /bin/bash -c "$(printf '%q ' "$@")"
    fi
}

# Make sure the cluster exists and runs.
if ! pg_lsclusters -h 2>/dev/null | awk -v v="$PG_VER" '$1==v && $2=="main"' | grep -q .; then
    pg_createcluster "$PG_VER" main >/dev/null
fi
if ! pg_lsclusters -h | awk -v v="$PG_VER" '$1==v && $2=="main" {print $4}' | grep -q online; then
    pg_ctlcluster "$PG_VER" main start
fi
DB_PORT="$(pg_lsclusters -h | awk -v v="$PG_VER" '$1==v && $2=="main" {print $3}')"

# Wait until it accepts connections.
for _ in $(seq 1 30); do
    if as_postgres pg_isready -q -h "$DB_HOST" -p "$DB_PORT"; then break; fi
    sleep 1
done

psql_admin() {
    as_postgres psql -X -q -v ON_ERROR_STOP=1 -p "$DB_PORT" -d postgres "$@"
}

# Login role.
if [ "$(psql_admin -tAc "SELECT 1 FROM pg_roles WHERE rolname = '$DB_USER'")" != "1" ]; then
    psql_admin -c "CREATE ROLE $DB_USER LOGIN PASSWORD '$DB_PASS'"
fi

# Database.
exists="$(psql_admin -tAc "SELECT 1 FROM pg_database WHERE datname = '$DB_NAME'")"
if [ "$RESET" = 1 ] && [ "$exists" = "1" ]; then
    psql_admin -c "DROP DATABASE $DB_NAME WITH (FORCE)"
    exists=""
fi
if [ "$exists" = "1" ]; then
    echo "database $DB_NAME is ready"
    exit 0
fi
psql_admin -c "CREATE DATABASE $DB_NAME OWNER $DB_USER"

# Load the scripts, in name order, as the program's role.
export PGPASSWORD="$DB_PASS"
shopt -s nullglob
for f in "$here"/[0-9]*.sql; do
    echo "loading $(basename "$f")"
    psql -X -q -v ON_ERROR_STOP=1 -h "$DB_HOST" -p "$DB_PORT" -U "$DB_USER" -d "$DB_NAME" -f "$f" >/dev/null
done
echo "database $DB_NAME created and loaded"
