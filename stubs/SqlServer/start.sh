#!/bin/bash
# Brings up what stands in for SQL Server: a local PostgreSQL (Debian's package, its own cluster on
# loopback with trust auth, run as the postgres user) and the TDS stand-in in this folder on
# 127.0.0.1:${SQLSTANDIN_PORT:-1433}. Idempotent: returns at once when both already answer.
# Settings: SQLSTANDIN_PORT, SQLSTANDIN_PGPORT (55432), SQLSTANDIN_PGDATA (/var/tmp/velvovex-pg),
# SQLSTANDIN_LOG (/tmp/velvovex-sqlserver.log).
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
PORT="${SQLSTANDIN_PORT:-1433}"
export SQLSTANDIN_PGPORT="${SQLSTANDIN_PGPORT:-55432}"
PGDATA="${SQLSTANDIN_PGDATA:-/var/tmp/velvovex-pg}"
LOG="${SQLSTANDIN_LOG:-/tmp/velvovex-sqlserver.log}"
answers() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

if ! answers "$SQLSTANDIN_PGPORT"; then
  PGBIN="$(ls -d /usr/lib/postgresql/*/bin 2>/dev/null | sort -V | tail -1)"
  if [ -z "$PGBIN" ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null
    PGBIN="$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)"
  fi
  if [ ! -f "$PGDATA/PG_VERSION" ]; then
    mkdir -p "$PGDATA" && chown postgres: "$PGDATA" && chmod 700 "$PGDATA"
    su postgres -s /bin/sh -c "'$PGBIN/initdb' -D '$PGDATA' -A trust -U postgres -E UTF8 --locale=C.UTF-8" >/dev/null
  fi
  su postgres -s /bin/sh -c "'$PGBIN/pg_ctl' -D '$PGDATA' -l '$PGDATA/log' -w start -o \"-h 127.0.0.1 -p $SQLSTANDIN_PGPORT -k /tmp\"" >/dev/null
fi

if ! answers "$PORT"; then
  DLL="$HERE/bin/out/SqlServer.dll"
  if [ ! -f "$DLL" ] || [ -n "$(find "$HERE" -maxdepth 1 -name '*.vb*' -newer "$DLL")" ]; then
    dotnet build "$HERE/SqlServer.vbproj" -c Release -o "$HERE/bin/out" -nologo -v q -clp:NoSummary >&2
  fi
  SQLSTANDIN_PORT="$PORT" nohup dotnet "$DLL" >>"$LOG" 2>&1 &
  for _ in $(seq 1 100); do answers "$PORT" && break; sleep 0.2; done
  answers "$PORT" || { echo "SQL Server stand-in did not start, see $LOG" >&2; exit 1; }
fi
