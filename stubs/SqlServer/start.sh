#!/usr/bin/env bash
# Starts the stand-in for SQL Server: PostgreSQL (own cluster) and the TDS listener in front of it.
# Usage: start.sh            start what is not running yet (idempotent)
#        start.sh --restart  rebuild and restart the listener (after a change to its code)
#        start.sh --reset    drop and recreate database selvavo, restart the listener (it reloads src/Database)
set -euo pipefail
here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
pgbin="${SELVAVO_PGBIN:-/usr/lib/postgresql/15/bin}"
pgdata="${SELVAVO_PGDATA:-/tmp/selvavo-pg}"
pgport=54329
pglog="${pgdata}.log"
tdslog=/tmp/selvavo-sqlserver.log
tdspid=/tmp/selvavo-sqlserver.pid

as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }
psql_pg() { "$pgbin/psql" -h 127.0.0.1 -p $pgport -U postgres -v ON_ERROR_STOP=1 -qtA "$@"; }
port_open() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

# PostgreSQL cluster, started when no server answers; one whose server left its pid file but can't be reached from
# here (another machine sharing /tmp, or a crash) is left as it is, and a new one made
if ! "$pgbin/pg_isready" -q -h 127.0.0.1 -p $pgport; then
  if [ -f "$pgdata/postmaster.pid" ]; then
    pgdata="$(mktemp -d /tmp/selvavo-pg.XXXXXX)"; pglog="${pgdata}.log"
  fi
  if [ ! -f "$pgdata/PG_VERSION" ]; then
    mkdir -p "$pgdata"
    [ "$(id -u)" = 0 ] && chown postgres: "$pgdata"
    as_pg "$pgbin/initdb" -D "$pgdata" -U postgres --auth=trust -E UTF8 --locale=C.UTF-8 >/dev/null
  fi
  touch "$pglog"; [ "$(id -u)" = 0 ] && chown postgres: "$pglog"
  as_pg "$pgbin/pg_ctl" -D "$pgdata" -l "$pglog" -w -t 60 \
    -o "-p $pgport -k $pgdata -c listen_addresses=127.0.0.1 -c max_connections=2000" start >/dev/null
fi

stop_listener() {
  if [ -f "$tdspid" ] && grep -qs SqlServer.dll "/proc/$(cat "$tdspid")/cmdline"; then
    kill "$(cat "$tdspid")"
    for _ in $(seq 50); do kill -0 "$(cat "$tdspid")" 2>/dev/null || break; sleep 0.2; done
  fi
  rm -f "$tdspid"
}

case "${1:-}" in --reset|--restart) stop_listener ;; esac
if [ "${1:-}" = "--reset" ]; then
  psql_pg -d postgres -c "DROP DATABASE IF EXISTS selvavo WITH (FORCE)"
fi
if [ -z "$(psql_pg -d postgres -c "SELECT 1 FROM pg_database WHERE datname='selvavo'")" ]; then
  # ICU Turkish ordering and case rules, as the SQL Server collation Turkish_CI_AS
  psql_pg -d postgres -c "CREATE DATABASE selvavo TEMPLATE template0 ENCODING 'UTF8' LOCALE 'C.UTF-8' LOCALE_PROVIDER icu ICU_LOCALE 'tr-TR'"
fi

# TDS listener
if ! port_open 1433; then
  dotnet build "$here/SqlServer.vbproj" -c Release -v q -nologo -clp:ErrorsOnly >/dev/null \
    || { dotnet build "$here/SqlServer.vbproj" -c Release -v q -nologo -clp:ErrorsOnly; exit 1; }
  nohup dotnet "$here/bin/Release/net10.0/SqlServer.dll" >"$tdslog" 2>&1 &
  echo $! >"$tdspid"
  for _ in $(seq 600); do
    port_open 1433 && break
    kill -0 "$(cat "$tdspid")" 2>/dev/null || break
    sleep 0.2
  done
  if ! port_open 1433; then
    echo "SQL Server stand-in did not start; its log ($tdslog):" >&2
    cat "$tdslog" >&2
    exit 1
  fi
fi
echo "PostgreSQL on 127.0.0.1:$pgport, SQL Server stand-in on 127.0.0.1:1433 (log $tdslog)"
# The mail server stand-in for the e-mail jobs
bash "$here/../Smtp/start.sh"
