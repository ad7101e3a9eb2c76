#!/usr/bin/env bash
# Starts the SQL Server stand-in: PostgreSQL 15 (as the postgres user), the role and database
# 'telvizo', the schema from db/*.sql (files not loaded yet, in file-name order), and the TDS
# server on 127.0.0.1:1433 in the background. Idempotent.
#   start.sh          start what is not running
#   start.sh --reset  drop the database, load every db/*.sql again and restart the stand-in; the electronic and
#                     printed documents made from the old data (folders of the settings TXT, PDF, XML,
#                     ruta_impresion_pos, ruta_impresion_fiscal_pos) are removed, as the new data numbers its
#                     documents from 1 again
#   start.sh --restart  rebuild and restart the stand-in, keeping the data
# Needs the Debian packages postgresql (15) and postgresql-client; the dotnet SDK builds the server.
# The stand-in's log (errors with the SQL that failed): /tmp/sqlserver-standin.log
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
root=$(cd "$here/../.." && pwd)
log=/tmp/sqlserver-standin.log
pidfile=/tmp/sqlserver-standin.pid
export PGPASSWORD=telvizo
as_postgres() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else sudo -u postgres "$@"; fi; }
psql_admin() { as_postgres psql -X -q -v ON_ERROR_STOP=1 -d postgres "$@"; }
psql_app() { PGOPTIONS="-c client_min_messages=warning" psql -X -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U telvizo -d telvizo "$@"; }
listening() { (exec 3<>/dev/tcp/127.0.0.1/"$1") 2>/dev/null; }

# PostgreSQL
if ! pg_lsclusters -h 2>/dev/null | grep -q '^15 \+main'; then pg_createcluster 15 main >/dev/null; fi
if ! listening 5432; then pg_ctlcluster 15 main start; fi
for _ in $(seq 60); do pg_isready -q -h 127.0.0.1 -p 5432 && break; sleep 0.5; done
# Each client connection of the stand-in holds one PostgreSQL connection: allow plenty.
if [ "$(psql_admin -tAc "SHOW max_connections")" -lt 300 ]; then
  psql_admin -c "ALTER SYSTEM SET max_connections = 300"
  pg_ctlcluster 15 main restart
  for _ in $(seq 60); do pg_isready -q -h 127.0.0.1 -p 5432 && break; sleep 0.5; done
fi

stop_standin() {
  if [ -f "$pidfile" ] && kill -0 "$(cat "$pidfile")" 2>/dev/null; then
    kill "$(cat "$pidfile")"; for _ in $(seq 40); do listening 1433 || break; sleep 0.25; done
  fi
  rm -f "$pidfile"
}

[ "${1:-}" = "--restart" ] && stop_standin
if [ "${1:-}" = "--reset" ]; then
  stop_standin
  psql_admin -c "DROP DATABASE IF EXISTS telvizo WITH (FORCE)"
  rm -rf /var/lib/telvizo/{TXT,PDF,XML,impresion_pos,impresion_fiscal_pos}/*
fi

# Role and database
if [ -z "$(psql_admin -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'telvizo'")" ]; then
  psql_admin -c "CREATE ROLE telvizo LOGIN SUPERUSER PASSWORD 'telvizo'"
fi
if [ -z "$(psql_admin -tAc "SELECT 1 FROM pg_database WHERE datname = 'telvizo'")" ]; then
  psql_admin -c "CREATE DATABASE telvizo OWNER telvizo ENCODING 'UTF8' TEMPLATE template0"
fi

# Schema: each db/*.sql not loaded yet, in its own transaction; a failing file is reported and skipped.
psql_app -c "CREATE TABLE IF NOT EXISTS public.standin_files (file text PRIMARY KEY, loaded timestamp DEFAULT now())"
loaded=$(psql_app -tAc "SELECT file FROM public.standin_files")
for f in "$root"/db/*.sql; do
  [ -e "$f" ] || continue
  name=$(basename "$f")
  grep -qxF "$name" <<<"$loaded" && continue
  if out=$( { cat "$f"; echo; echo "INSERT INTO public.standin_files(file) VALUES ('$name');"; } | psql_app -1 -f - 2>&1); then
    echo "loaded db/$name"
  else
    echo "FAILED to load db/$name:" >&2; echo "$out" | grep -v '^$' | head -5 >&2
  fi
done

# The TDS server
if ! listening 1433; then
  dotnet build "$here/SqlServer.csproj" -nologo -v q -clp:ErrorsOnly >&2
  # Run from a copy, so that a later build of the solution does not overwrite the running files.
  rm -rf /tmp/sqlserver-standin; cp -r "$here/bin/Debug" /tmp/sqlserver-standin
  setsid nohup dotnet /tmp/sqlserver-standin/SqlServerStandIn.dll --db "$root/db" >>"$log" 2>&1 < /dev/null &
  echo $! > "$pidfile"
  for _ in $(seq 120); do listening 1433 && break; sleep 0.25; done
  listening 1433 || { echo "the SQL Server stand-in did not start; see $log" >&2; exit 1; }
fi
echo "SQL Server stand-in on 127.0.0.1:1433 (PostgreSQL database telvizo)"
