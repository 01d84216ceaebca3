#!/usr/bin/env bash
# Starts MariaDB on loopback for the 740 archive (user tra740, as install/DBCONFIG.INI names it)
# and loads the schema. Port: TRA740_DB_PORT (3306); data folder: TRA740_DB_DIR.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
data=${TRA740_DB_DIR:-/tmp/tra740-mariadb}
port=${TRA740_DB_PORT:-3306}
sock="$data/mariadb.sock"
if ! mysqladmin --socket="$sock" -uroot ping >/dev/null 2>&1; then
  [ -d "$data/mysql" ] || mariadb-install-db --user=root --datadir="$data" >/dev/null
  mariadbd --user=root --datadir="$data" --socket="$sock" --port="$port" --bind-address=127.0.0.1 \
    --skip-name-resolve --innodb-strict-mode=0 >"$data.log" 2>&1 &
  for _ in $(seq 120); do mysqladmin --socket="$sock" -uroot ping >/dev/null 2>&1 && break; sleep 0.5; done
fi
mysql --socket="$sock" -uroot <<'SQL'
CREATE USER IF NOT EXISTS 'tra740'@'127.0.0.1' IDENTIFIED BY 'tra740';
CREATE USER IF NOT EXISTS 'tra740'@'::1' IDENTIFIED BY 'tra740';
GRANT ALL ON *.* TO 'tra740'@'127.0.0.1';
GRANT ALL ON *.* TO 'tra740'@'::1';
SQL
mysql --socket="$sock" -uroot < "$here/schema.sql"
