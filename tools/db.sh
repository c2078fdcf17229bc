#!/usr/bin/env bash
# Starts CARE's PostgreSQL (127.0.0.1, port ${CARE_PGPORT:-5433}, data folder .run/pg) when it is not
# running, creates role and database "care" (password "care"), and loads 001_CAREData/sql:
# schema.sql and seed.sql when the database is empty, functions/*.sql when they changed (replaced in place).
# Used by the start command, tools/test.sh and .ci/run. Safe to run again.
set -euo pipefail
cd "$(dirname "$0")/.."
PORT=${CARE_PGPORT:-5433}
DATA=$PWD/.run/pg
SQL=$PWD/001_CAREData/sql
BIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)
export PGOPTIONS="-c client_min_messages=warning"
as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }
psql_as() { local user=$1 db=$2; shift 2; as_pg "$BIN/psql" -h "$DATA" -p "$PORT" -U "$user" -d "$db" -v ON_ERROR_STOP=1 -qAt "$@"; }

mkdir -p "$DATA"
if [ "$(id -u)" = 0 ]; then
  # The postgres user must be able to pass through the folders above its data folder.
  d=$DATA; while [ "$d" != / ]; do d=$(dirname "$d"); runuser -u postgres -- test -x "$d" || chmod o+x "$d"; done
  chown postgres: "$DATA"; chmod 700 "$DATA"
fi
if [ ! -s "$DATA/PG_VERSION" ]; then
  as_pg "$BIN/initdb" -D "$DATA" -U postgres -E UTF8 --no-locale --auth-local=trust --auth-host=scram-sha-256 >/dev/null
fi
# JIT off: compiling the report procedures' many-column rows (the hourly child count's 68 sub-plans) takes longer
# than the queries, past the 30 s command timeout.
if ! as_pg "$BIN/pg_ctl" -D "$DATA" status >/dev/null 2>&1; then
  as_pg "$BIN/pg_ctl" -D "$DATA" -l "$DATA/server.log" -w -o "-h 127.0.0.1 -p $PORT -k $DATA -c jit=off" start >/dev/null
fi

if [ -z "$(psql_as postgres postgres -c "SELECT 1 FROM pg_roles WHERE rolname = 'care'")" ]; then
  psql_as postgres postgres -c "CREATE ROLE care LOGIN PASSWORD 'care'"
fi
if [ -z "$(psql_as postgres postgres -c "SELECT 1 FROM pg_database WHERE datname = 'care'")" ]; then
  psql_as postgres postgres -c "CREATE DATABASE care OWNER care"
fi

FUNCS=("$SQL"/functions/*.sql)
NAMES=$(grep -ohiE 'FUNCTION +"?[A-Za-z0-9_]+' "${FUNCS[@]}" | sed -E 's/.* +"?//' | sort -u | paste -sd, -)
LOAD=()
for f in "${FUNCS[@]}"; do LOAD+=(-f "$f"); done
if [ "$(psql_as care care -c "SELECT count(*) = 0 FROM pg_tables WHERE schemaname = 'public'")" = t ]; then
  # Empty database: schema, functions and seed in one transaction.
  psql_as care care -1 -f "$SQL/schema.sql" "${LOAD[@]}" -f "$SQL/seed.sql"
elif [ "$(cat "${FUNCS[@]}" | md5sum)" != "$(cat .run/functions.md5 2>/dev/null)" ]; then
  # Loaded before: the functions are dropped and created again, so new ones land and a changed
  # parameter list leaves no stale overload behind.
  psql_as care care -1 -c "DO \$\$DECLARE f regprocedure; BEGIN
    FOR f IN SELECT p.oid FROM pg_proc p JOIN pg_namespace n ON n.oid = p.pronamespace
             WHERE n.nspname = 'public' AND p.proname = ANY (string_to_array('$NAMES', ',')) LOOP
      EXECUTE 'DROP FUNCTION ' || f;
    END LOOP; END\$\$" "${LOAD[@]}"
fi
# Unchanged functions are not loaded again: a session that is running them (a test) would lose them.
cat "${FUNCS[@]}" | md5sum > .run/functions.md5
echo "PostgreSQL: 127.0.0.1:$PORT database care (user care)"
