#!/bin/bash
# Stops the stand-in for Microsoft SQL Server (used on machines that lack it) that start.sh started:
# the TDS listener and its PostgreSQL cluster. stop.sh --listener stops only the listener.
cd "$(dirname "$0")"
PGDATA=${IXLELIN_PGDATA:-/var/tmp/ixlelin-pg}
PIDFILE=$PGDATA.sqlserver.pid
if [ -f "$PIDFILE" ]; then
  PID=$(cat "$PIDFILE")
  if kill "$PID" 2>/dev/null; then
    while kill -0 "$PID" 2>/dev/null; do sleep 0.2; done
  fi
  rm -f "$PIDFILE"
fi
[ "$1" = --listener ] && exit 0
if [ -s "$PGDATA/PG_VERSION" ]; then
  if [ "$(id -u)" = 0 ]; then runuser -u postgres -- /usr/lib/postgresql/15/bin/pg_ctl -D "$PGDATA" -m fast stop >/dev/null 2>&1
  else /usr/lib/postgresql/15/bin/pg_ctl -D "$PGDATA" -m fast stop >/dev/null 2>&1; fi
fi
exit 0
