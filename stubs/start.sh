#!/bin/bash
# Starts the stand-in servers for EvviVex and Update on this machine (see README, "Stand-ins"):
# one MariaDB on 127.0.0.1:3306 for the IBM i, the local SQL Server database and the MySQL servers,
# the host names the code names mapped to 127.0.0.1, and the HTTP stand-in.
# Safe to run again: a running server is kept, the SQL is loaded afresh.
set -e
here=$(cd "$(dirname "$0")" && pwd)
root=$(dirname "$here")
data=${EVVIVEX_DB_DIR:-/tmp/evvivex-mariadb}
sock=$data/mysqld.sock

for h in as400.example edge.example msgboard.example updates.example www.vendor.example legacy.example \
         build.example licensing.example eta.example mysql.example docs.example helpdesk.example; do
  grep -qE "^127\.0\.0\.1[[:space:]].*\b$h\b" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
done

if ! mariadb-admin --socket="$sock" -uroot ping >/dev/null 2>&1; then
  if [ ! -d "$data/mysql" ]; then
    mkdir -p "$data"
    mariadb-install-db --no-defaults --user="$(id -un)" --datadir="$data" \
      --lower-case-table-names=1 --auth-root-authentication-method=socket >/dev/null
  fi
  mariadbd --no-defaults --user="$(id -un)" --datadir="$data" --socket="$sock" \
    --pid-file="$data/mysqld.pid" --port=3306 --bind-address=127.0.0.1 \
    --lower-case-table-names=1 --log-error="$data/error.log" >/dev/null 2>&1 &
  for i in $(seq 1 60); do
    mariadb-admin --socket="$sock" -uroot ping >/dev/null 2>&1 && break
    sleep 1
  done
fi

for f in "$here"/sql/*.sql "$root"/001_EvviVex/src/Data.sql; do
  [ -f "$f" ] && mariadb --socket="$sock" -uroot < "$f"
done
echo "stand-ins ready"
