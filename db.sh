#!/usr/bin/env bash
# Starts the project's private PostgreSQL 15 cluster (Debian's postgresql-15, run as the postgres
# user, data under /tmp, listening on 127.0.0.1:55432), makes the role and database shopaid (password
# shopaid) and loads src/Schema.sql, then each further SQL file named on the command line.
# A second run is harmless.
set -e
cd "$(dirname "$0")"
bin=/usr/lib/postgresql/15/bin
data=/tmp/fennoren-pg
port=55432
if [ ! -s "$data/PG_VERSION" ]; then
  mkdir -p "$data"
  chown postgres "$data"
  runuser -u postgres -- "$bin/initdb" -D "$data" -U postgres --auth-local=trust --auth-host=scram-sha-256 >/dev/null
fi
if ! runuser -u postgres -- "$bin/pg_ctl" -D "$data" status >/dev/null; then
  runuser -u postgres -- "$bin/pg_ctl" -D "$data" -l "$data/server.log" -w \
    -o "-p $port -c listen_addresses=127.0.0.1 -k $data" start >/dev/null
fi
runuser -u postgres -- "$bin/psql" -h "$data" -p $port -d postgres -q -v ON_ERROR_STOP=1 <<'SQL'
SELECT 'CREATE ROLE shopaid LOGIN PASSWORD ''shopaid''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid') \gexec
SELECT 'CREATE DATABASE shopaid OWNER shopaid' WHERE NOT EXISTS (SELECT FROM pg_database WHERE datname = 'shopaid') \gexec
SQL
export PGOPTIONS="-c client_min_messages=warning"
for f in src/Schema.sql "$@"; do
  PGPASSWORD=shopaid "$bin/psql" -h 127.0.0.1 -p $port -U shopaid -d shopaid -q -v ON_ERROR_STOP=1 -f "$f"
done
echo "database shopaid ready on 127.0.0.1:$port"
