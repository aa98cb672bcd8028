#!/usr/bin/env bash
# Starts PostgreSQL on 127.0.0.1:5432 with trust authentication for local connections,
# creates the database drabezo_test2 and loads src/calendarevents.sql. Safe to run again.
set -euo pipefail
cd "$(dirname "$0")"
bin=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)
data=${PGDATA:-/var/tmp/c1scheduledemo-pgdata}
as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }
if [ ! -s "$data/PG_VERSION" ]; then
  mkdir -p "$data"
  if [ "$(id -u)" = 0 ]; then chown postgres "$data"; fi
  as_pg "$bin/initdb" -D "$data" -U postgres --auth=trust >/dev/null
fi
if ! "$bin/pg_isready" -q -h 127.0.0.1 -p 5432; then
  # A server killed with its machine leaves lock files whose pid may now be another process's.
  for lock in "$data/postmaster.pid" /tmp/.s.PGSQL.5432.lock; do
    pid=$(head -n 1 "$lock" 2>/dev/null) || continue
    tr '\0' ' ' 2>/dev/null <"/proc/$pid/cmdline" | grep -qF -- "$data" || rm -f "$lock"
  done
  as_pg "$bin/pg_ctl" -D "$data" -l "$data/server.log" -w \
    -o "-c listen_addresses=127.0.0.1 -p 5432 -k /tmp" start
fi
export PGOPTIONS="-c client_min_messages=warning"
psql="psql -h 127.0.0.1 -p 5432 -U postgres -v ON_ERROR_STOP=1 -q"
if [ -z "$($psql -tAc "SELECT 1 FROM pg_database WHERE datname = 'drabezo_test2'")" ]; then
  $psql -c "CREATE DATABASE drabezo_test2"
fi
$psql -d drabezo_test2 -f src/calendarevents.sql
