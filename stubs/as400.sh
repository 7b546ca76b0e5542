#!/usr/bin/env bash
# Stand-in for the AS/400 (a server that can't be had here): starts PostgreSQL on this machine,
# registers Debian's PostgreSQL ODBC driver under the driver name the program asks for,
# "iSeries Access ODBC Driver", creates the sign-on user and loads the files' schema from
# ActAcctMaint/db into the database cam. The program reaches it with PGHOST=localhost and
# PGDATABASE=cam; the connection string's own keys (system, dbq, ...) are ignored by the driver.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
user=${CAM_USER:-CAMUSER}
password=${CAM_PASSWORD:-cam400}
version=$(ls /usr/lib/postgresql | sort -V | tail -n 1)

pg_lsclusters -h | grep -q "^$version main" || pg_createcluster "$version" main
pg_ctlcluster "$version" main start >/dev/null 2>&1 || pg_ctlcluster "$version" main status >/dev/null

driver=$(find /usr/lib -name psqlodbcw.so | head -n 1)
printf '[iSeries Access ODBC Driver]\nDescription=PostgreSQL ODBC driver standing in for the AS/400\nDriver=%s\n' "$driver" \
  | odbcinst -i -d -r >/dev/null

su postgres -c psql >/dev/null <<SQL
SELECT 'CREATE ROLE "$user" LOGIN' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = '$user')\gexec
ALTER ROLE "$user" PASSWORD '$password';
SQL
# The schema is (re)loaded into a new database when it differs from the one loaded last.
schema=$(cat "$here"/../ActAcctMaint/db/*.sql | sha1sum | cut -c1-40)
loaded=$(su postgres -c "psql -Atc \"SELECT shobj_description(oid, 'pg_database') FROM pg_database WHERE datname = 'cam'\"")
if [ "$loaded" != "$schema" ]; then
  su postgres -c "dropdb --if-exists cam && createdb -O \"$user\" cam"
  for f in "$here"/../ActAcctMaint/db/*.sql; do
    PGPASSWORD=$password psql -q -v ON_ERROR_STOP=1 -h localhost -U "$user" -d cam -f "$f"
  done
  su postgres -c "psql -qc \"COMMENT ON DATABASE cam IS '$schema'\""
fi
