#!/bin/bash
# Starts PostgreSQL on 127.0.0.1:5433 with its data in .pgdata of the checkout and creates the
# database named in $1 (default zeitabrechnung) with the schema and the sample data of src/Datenbank;
# with "neu" as $2 the database is made anew.
set -e
cd "$(dirname "$0")/.."
db=${1:-zeitabrechnung}
bin=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
daten=$PWD/.pgdata
mkdir -p $daten
if [ "$(id -u)" = 0 ]; then
    # PostgreSQL does not run as root, but as the user postgres, which may not reach the checkout.
    chown postgres $daten
    als="env -C / runuser -u postgres --"
    $als test -w $daten || daten=/var/lib/postgresql/zeitabrechnung
fi
[ -f $daten/PG_VERSION ] || $als "$bin/initdb" -D $daten -U postgres --auth=trust >/dev/null
$als "$bin/pg_ctl" -D $daten status >/dev/null ||
    $als "$bin/pg_ctl" -D $daten -l $daten/server.log -w -o "-h 127.0.0.1 -p 5433 -k /tmp" start >/dev/null
export PGOPTIONS="-c client_min_messages=warning"
psql="psql -h 127.0.0.1 -p 5433 -U postgres -v ON_ERROR_STOP=1 -q"
[ "$2" != neu ] || $psql -c "DROP DATABASE IF EXISTS $db"
$psql -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'zeitabrechnung'" | grep -q 1 || $psql -c "CREATE ROLE zeitabrechnung LOGIN"
if ! $psql -tAc "SELECT 1 FROM pg_database WHERE datname = '$db'" | grep -q 1; then
    $psql -c "CREATE DATABASE $db OWNER zeitabrechnung"
    $psql -U zeitabrechnung -d "$db" -f src/Datenbank/schema.sql -f src/Datenbank/beispiel.sql
fi
