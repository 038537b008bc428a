#!/usr/bin/env bash
# Starts a local PostgreSQL 15 as the MES database, unless one answers on 127.0.0.1 already:
# the server runs as the postgres user with its data in /tmp/zentatix-pg, role mes_user has the
# program's connection-string password, database mes-data holds src/temperature_chambers.sql, and
# /etc/hosts points mes-db.example (the host the program names) at 127.0.0.1.
set -e
cd "$(dirname "$0")/.."
PG=/usr/lib/postgresql/15/bin
DATA=/tmp/zentatix-pg
grep -q " mes-db.example" /etc/hosts || echo "127.0.0.1 mes-db.example" >> /etc/hosts
if ! $PG/pg_isready -q -h 127.0.0.1; then
  if [ ! -f $DATA/PG_VERSION ]; then
    install -d -o postgres $DATA
    su postgres -c "$PG/initdb -D $DATA -U postgres --auth-local=trust --auth-host=scram-sha-256" >/dev/null
  fi
  su postgres -c "$PG/pg_ctl -D $DATA -l $DATA/log -w -o '-c listen_addresses=127.0.0.1 -c unix_socket_directories=/tmp' start" >/dev/null
fi
psql -h /tmp -U postgres -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'mes_user'" | grep -q 1 ||
  psql -q -h /tmp -U postgres -c "CREATE ROLE mes_user LOGIN PASSWORD '<password>'"
psql -h /tmp -U postgres -tAc "SELECT 1 FROM pg_database WHERE datname = 'mes-data'" | grep -q 1 ||
  psql -q -h /tmp -U postgres -c 'CREATE DATABASE "mes-data" OWNER mes_user'
PGOPTIONS='-c client_min_messages=warning' PGPASSWORD='<password>' psql -q -h mes-db.example -U mes_user -d mes-data -f src/temperature_chambers.sql
