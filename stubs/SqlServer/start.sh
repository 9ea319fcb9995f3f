#!/bin/bash
# Starts the stand-in for Microsoft SQL Server, used on machines that lack it: a PostgreSQL 15 cluster
# and, in front of it, the TDS listener of this folder. Does nothing that is already running.
# start.sh --fresh drops and recreates the database, then restarts the listener so that it loads the schema again.
set -e
cd "$(dirname "$0")"
PGBIN=/usr/lib/postgresql/15/bin
PGDATA=${IXLELIN_PGDATA:-/var/tmp/ixlelin-pg}
PGPORT=55432
PORT=$(sed -n 's/^Port=//p' SqlServer.settings)
LOG=$PGDATA.sqlserver.log
PIDFILE=$PGDATA.sqlserver.pid
as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }
psql_() { as_pg "$PGBIN/psql" -h 127.0.0.1 -p $PGPORT -U postgres -d postgres -qtAX "$@"; }
listening() { (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null; }

if [ ! -s "$PGDATA/PG_VERSION" ]; then
  mkdir -p "$PGDATA"
  [ "$(id -u)" = 0 ] && chown postgres: "$PGDATA"
  chmod 700 "$PGDATA"
  as_pg "$PGBIN/initdb" -D "$PGDATA" -U postgres -A trust -E UTF8 --locale=C.UTF-8 >/dev/null
fi
if ! as_pg "$PGBIN/pg_ctl" -D "$PGDATA" status >/dev/null 2>&1; then
  as_pg "$PGBIN/pg_ctl" -D "$PGDATA" -w -l "$PGDATA/postgresql.log" \
    -o "-c listen_addresses=127.0.0.1 -p $PGPORT -c unix_socket_directories=$PGDATA" start >/dev/null
fi
if [ "$1" = --fresh ]; then
  ./stop.sh --listener
  psql_ -c "DROP DATABASE IF EXISTS ixlelin WITH (FORCE)"
fi
[ "$(psql_ -c "SELECT 1 FROM pg_database WHERE datname='ixlelin'")" = 1 ] || psql_ -c "CREATE DATABASE ixlelin"

listening && exit 0
DLL=bin/Release/net10.0/SqlServer.dll
if [ ! -f $DLL ] || [ -n "$(find . -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer $DLL)" ]; then
  dotnet build -c Release -v q --nologo >"$LOG" 2>&1 || { cat "$LOG" >&2; exit 1; }
fi
nohup dotnet $DLL >"$LOG" 2>&1 &
echo $! >"$PIDFILE"
for i in $(seq 120); do
  listening && exit 0
  kill -0 "$(cat "$PIDFILE")" 2>/dev/null || { cat "$LOG" >&2; exit 1; }
  sleep 0.5
done
echo "SQL Server stand-in did not start; see $LOG" >&2
exit 1
