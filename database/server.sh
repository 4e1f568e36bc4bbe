#!/usr/bin/env bash
# Starts a private MariaDB server for the program on 127.0.0.1 (port FALCON_DB_PORT, default 3306),
# unless one already answers there, and makes sure the program's user exists.
# Used by the README's test and start commands and by .ci/run.
set -euo pipefail
PORT="${FALCON_DB_PORT:-3306}"
DATA="${FALCON_DB_DATA:-/tmp/falcon-mariadb}"
SOCK="$DATA/mysqld.sock"
if ! mariadb-admin --protocol=tcp -h 127.0.0.1 -P "$PORT" -u root ping >/dev/null 2>&1 \
   && ! mariadb-admin --protocol=tcp -h 127.0.0.1 -P "$PORT" -u falcon -pfalcon ping >/dev/null 2>&1; then
  if [ ! -d "$DATA/mysql" ]; then
    mkdir -p "$DATA"
    mariadb-install-db --user=root --datadir="$DATA" --auth-root-authentication-method=normal \
      --lower-case-table-names=1 >/dev/null
  fi
  (mariadbd --user=root --datadir="$DATA" --socket="$SOCK" --bind-address=127.0.0.1 --port="$PORT" \
     --lower-case-table-names=1 --skip-name-resolve --log-error="$DATA/error.log" \
     --pid-file="$DATA/mysqld.pid" >/dev/null 2>&1 &)
  for _ in $(seq 1 60); do
    mariadb-admin --protocol=tcp -h 127.0.0.1 -P "$PORT" -u root ping >/dev/null 2>&1 && break
    sleep 1
  done
fi
mariadb --protocol=tcp -h 127.0.0.1 -P "$PORT" -u root -e \
  "CREATE USER IF NOT EXISTS 'falcon'@'%' IDENTIFIED BY 'falcon'; GRANT ALL ON *.* TO 'falcon'@'%' WITH GRANT OPTION; CREATE USER IF NOT EXISTS 'legado'@'%' IDENTIFIED BY 'legado'; GRANT ALL ON *.* TO 'legado'@'%'; FLUSH PRIVILEGES;" 2>/dev/null || true
mariadb --protocol=tcp -h 127.0.0.1 -P "$PORT" -u falcon -pfalcon -e "SELECT 1" >/dev/null
