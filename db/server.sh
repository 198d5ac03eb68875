#!/usr/bin/env bash
# Starts PrineTec's MariaDB (127.0.0.1:3307, data in db/data) when it is not running, and puts the
# schema into the database named as the first argument (prinetec when none is given).
set -e
here=$(cd "$(dirname "$0")" && pwd)
data=$here/data
database=${1:-prinetec}
if ! mariadb-admin --socket="$data/sock" ping >/dev/null 2>&1; then
  [ -d "$data/mysql" ] || mariadb-install-db --user=root --datadir="$data" >/dev/null
  mariadbd --user=root --datadir="$data" --socket="$data/sock" --port=3307 --bind-address=127.0.0.1 >"$data/server.log" 2>&1 &
  for i in $(seq 60); do mariadb-admin --socket="$data/sock" ping >/dev/null 2>&1 && break; sleep 1; done
fi
sql() { mariadb --socket="$data/sock" -u root "$@"; }
sql -e "CREATE DATABASE IF NOT EXISTS \`$database\` CHARACTER SET utf8mb4;
  CREATE USER IF NOT EXISTS 'prinetec'@'localhost' IDENTIFIED BY 'prinetec';
  CREATE USER IF NOT EXISTS 'prinetec'@'127.0.0.1' IDENTIFIED BY 'prinetec';
  GRANT ALL ON \`$database\`.* TO 'prinetec'@'localhost';
  GRANT ALL ON \`$database\`.* TO 'prinetec'@'127.0.0.1';"
sql "$database" < "$here/schema.sql"
