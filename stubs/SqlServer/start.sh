#!/bin/bash
# Starts the SQL Server stand-in: the Debian package's PostgreSQL cluster, the stand-in on 127.0.0.1:$PORT
# (default 14330) in the background, then the company and master databases and the table scripts.
# Safe to run again: a running cluster or stand-in is left as it is, existing tables and rows are skipped.
set -e
here=$(cd "$(dirname "$0")" && pwd)
root=$(cd "$here/../.." && pwd)
port=${PORT:-14330}
config="$root/src/App.config"
company=$(sed -n 's/.*key="SirketName" value="\([^"]*\)".*/\1/p' "$config" 2>/dev/null); company=${company:-TELREDOR}
master=$(sed -n 's/.*key="MasterName" value="\([^"]*\)".*/\1/p' "$config" 2>/dev/null); master=${master:-TFONMASTER}
as_postgres() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else sudo -u postgres "$@"; fi; }
listening() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

# PostgreSQL
ver=$(ls /usr/lib/postgresql | sort -V | tail -1)
pg_lsclusters -h | grep -q "^$ver main " || pg_createcluster "$ver" main
if ! pg_ctlcluster "$ver" main status >/dev/null 2>&1; then
  # a cluster that is down owns no socket lock: one left by a killed server can name a reused PID
  rm -f /var/run/postgresql/.s.PGSQL.*.lock
  pg_ctlcluster "$ver" main start
  # a stand-in still running holds connections that the stop ended: it starts afresh below
  if pkill -f "SqlServer.dll $port"; then while listening "$port"; do sleep 0.2; done; fi
fi
for i in $(seq 1 60); do pg_isready -q -h 127.0.0.1 && break; sleep 0.5; done
as_postgres psql -qtAc "SELECT 1 FROM pg_roles WHERE rolname='tds'" | grep -q 1 ||
  as_postgres psql -qc "CREATE ROLE tds LOGIN SUPERUSER PASSWORD 'tds'"
as_postgres psql -qtAc "SELECT 1 FROM pg_database WHERE datname='tds'" | grep -q 1 ||
  as_postgres createdb -O tds -E UTF8 -T template0 tds

# the stand-in
dotnet build "$here/SqlServer.vbproj" -c Release -o "$here/bin/out" -v q -nologo > /tmp/sqlserver-standin-build.log 2>&1 ||
  { cat /tmp/sqlserver-standin-build.log; exit 1; }
if ! listening "$port"; then
  nohup dotnet "$here/bin/out/SqlServer.dll" "$port" > /tmp/sqlserver-standin.log 2>&1 &
  for i in $(seq 1 100); do listening "$port" && break; sleep 0.2; done
  listening "$port" || { cat /tmp/sqlserver-standin.log; exit 1; }
fi

# databases and tables
dotnet "$here/bin/out/SqlServer.dll" --script "$master"
dotnet "$here/bin/out/SqlServer.dll" --script "$company" "$root/src/Sql/TelreDor.sql" $(ls "$root"/stubs/Tfon/Sql/*.sql 2>/dev/null)
echo "SQL Server stand-in on 127.0.0.1:$port (databases $company, $master)"
