#!/usr/bin/env bash
# Starts a local PostgreSQL (Debian's; installed where missing) listening on 127.0.0.1, creates the
# role and database named in the shipped settings (src/INI/Setting.xml, <Xmlオラクル>), and loads
# the Oracle compat file and the program's schema. Safe to run twice; --fresh drops the database first.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
if ! command -v pg_ctlcluster >/dev/null 2>&1; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null
fi
ver=$(ls /usr/lib/postgresql | sort -V | tail -n 1)
pg_lsclusters -h | grep -q "^$ver *main " || pg_createcluster "$ver" main >/dev/null
pg_lsclusters -h | grep -q "^$ver *main .*online" || pg_ctlcluster "$ver" main start
conn=$(sed -n 's:.*<Xmlオラクル>\(.*\)</Xmlオラクル>.*:\1:p' "$top/src/INI/Setting.xml")
field() { echo "$conn" | tr ';' '\n' | sed -n "s/^ *$1 *= *//Ip" | head -n 1; }
user=$(field 'User Id'); pass=$(field 'Password'); source=$(field 'Data Source')
port=$(echo "$source" | sed -n 's/^[^:]*:\([0-9]*\)\/.*/\1/p'); db=${source##*/}
psql_pg() { su postgres -c "psql -q -p ${port:-5432} -v ON_ERROR_STOP=1 $*"; }
if [ "${1:-}" = "--fresh" ]; then psql_pg "-c 'DROP DATABASE IF EXISTS \"$db\"'"; fi
psql_pg "-tAc \"SELECT 1 FROM pg_roles WHERE rolname='$user'\"" | grep -q 1 ||
  psql_pg "-c \"CREATE ROLE \\\"$user\\\" LOGIN PASSWORD '$pass'\""
psql_pg "-tAc \"SELECT 1 FROM pg_database WHERE datname='$db'\"" | grep -q 1 ||
  psql_pg "-c 'CREATE DATABASE \"$db\" OWNER \"$user\"'"
for f in "$top/stubs/oracle/compat.sql" "$top/src/schema.sql"; do
  PGPASSWORD="$pass" psql -q -h 127.0.0.1 -p "${port:-5432}" -U "$user" -d "$db" -v ON_ERROR_STOP=1 -f "$f" >/dev/null
done
echo "database $db ready on 127.0.0.1:${port:-5432}"
