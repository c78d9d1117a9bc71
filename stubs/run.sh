#!/usr/bin/env bash
# Stand-in for Microsoft SQL Server, used to run the library here (no SQL Server can run here).
# Starts a throw-away PostgreSQL, starts the TDS stand-in (stubs/SqlServerStandIn) on localhost:1433 with the
# schema src/WIC.sql loaded through it, runs the given command, then stops both and exits with its exit code.
#
# Usage (from anywhere):  bash stubs/run.sh <command...>
#   e.g. bash stubs/run.sh dotnet test tests/...      bash stubs/run.sh dotnet run --project example
# Environment: STANDIN_PG_PORT (default 54329), STANDIN_PORT (default 1433), STANDIN_VERBOSE=1 (log statements).
set -euo pipefail

if [ $# -eq 0 ]; then
    echo "usage: bash stubs/run.sh <command...>" >&2
    exit 2
fi

STUBS="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
REPO="$(dirname "$STUBS")"
PG_PORT="${STANDIN_PG_PORT:-54329}"
TDS_PORT="${STANDIN_PORT:-1433}"

port_in_use() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

# PostgreSQL gets the first free port from STANDIN_PG_PORT up.
while port_in_use "$PG_PORT"; do PG_PORT=$((PG_PORT + 1)); done
export STANDIN_PG_PORT="$PG_PORT" STANDIN_PORT="$TDS_PORT" STANDIN_PG_HOST=127.0.0.1 STANDIN_PG_DB=wic STANDIN_PG_USER=postgres

PG_BIN="$(ls -d /usr/lib/postgresql/*/bin 2>/dev/null | sort -V | tail -n 1 || true)"
if [ -z "$PG_BIN" ] || [ ! -x "$PG_BIN/initdb" ]; then
    echo "run.sh: PostgreSQL not found under /usr/lib/postgresql/*/bin (apt-get install postgresql)" >&2
    exit 1
fi

as_postgres() {
    if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi
}

TMP="$(mktemp -d /tmp/sqlserver-standin.XXXXXX)"
chmod 755 "$TMP"
[ "$(id -u)" = 0 ] && chown postgres "$TMP"
PGDATA="$TMP/data"
STANDIN_PID=""

cleanup() {
    if [ -n "$STANDIN_PID" ]; then
        kill "$STANDIN_PID" 2>/dev/null || true
        wait "$STANDIN_PID" 2>/dev/null || true
    fi
    if [ -f "$PGDATA/postmaster.pid" ]; then
        as_postgres "$PG_BIN/pg_ctl" -D "$PGDATA" -m immediate -w stop >/dev/null 2>&1 || true
    fi
    rm -rf "$TMP"
}
trap cleanup EXIT
trap 'exit 130' INT TERM

# 1. PostgreSQL: fresh cluster, trust auth on loopback only, own port.
as_postgres "$PG_BIN/initdb" -D "$PGDATA" -U postgres -A trust -E UTF8 --locale=C.UTF-8 >"$TMP/initdb.log" 2>&1 \
    || { cat "$TMP/initdb.log" >&2; exit 1; }
as_postgres "$PG_BIN/pg_ctl" -D "$PGDATA" -l "$TMP/postgres.log" -w \
    -o "-p $PG_PORT -c listen_addresses=127.0.0.1 -k $TMP -c fsync=off" start >/dev/null \
    || { cat "$TMP/postgres.log" >&2; exit 1; }
# 2. The stand-in: build, load the schema through it, listen on localhost:1433.
dotnet build "$STUBS/SqlServerStandIn/SqlServerStandIn.vbproj" -c Release --nologo -v q >"$TMP/build.log" 2>&1 \
    || { cat "$TMP/build.log" >&2; exit 1; }
DLL="$STUBS/SqlServerStandIn/bin/Release/net10.0/SqlServerStandIn.dll"
# Port 1433 is fixed by the library's connection string: if another run holds it, wait for it (up to 15 minutes).
DEADLINE=$((SECONDS + 900))
while :; do
    WAITED=0
    while port_in_use "$TDS_PORT"; do
        [ $WAITED = 0 ] && echo "run.sh: port $TDS_PORT is in use, waiting for it to be free..." >&2
        WAITED=1
        [ $SECONDS -ge $DEADLINE ] && { echo "run.sh: port $TDS_PORT stayed in use" >&2; exit 1; }
        sleep 1
    done
    # a fresh database each attempt, so the schema loads on an empty one
    PGOPTIONS="-c client_min_messages=warning" "$PG_BIN/psql" -h 127.0.0.1 -p "$PG_PORT" -U postgres -d postgres -X -q \
        -c "DROP DATABASE IF EXISTS wic" -c "CREATE DATABASE wic" >/dev/null
    dotnet "$DLL" --schema "$REPO/src/WIC.sql" &
    STANDIN_PID=$!
    while kill -0 "$STANDIN_PID" 2>/dev/null && ! port_in_use "$TDS_PORT"; do sleep 0.1; done
    kill -0 "$STANDIN_PID" 2>/dev/null && break
    wait "$STANDIN_PID" 2>/dev/null || true
    STANDIN_PID=""
    if ! port_in_use "$TDS_PORT" || [ $SECONDS -ge $DEADLINE ]; then
        echo "run.sh: the SQL Server stand-in exited during startup" >&2
        exit 1
    fi
done

# 3. The command.
set +e
"$@"
RC=$?
set -e
exit $RC
