#!/usr/bin/env bash
# Creates every database, table and view of the program (database/[0-9]*_*.sql, in order), then the stand-in
# of the legacy Oracle database (stubs/oracle/*.sql, when present), on the MariaDB server at
# FALCON_DB_HOST:FALCON_DB_PORT (default 127.0.0.1:3306) as FALCON_DB_USER/FALCON_DB_PASSWORD
# (default falcon/falcon). Safe to run again: it only adds what is missing.
set -euo pipefail
cd "$(dirname "$0")"
for f in [0-9]*_*.sql ../stubs/oracle/*.sql; do
  [ -f "$f" ] || continue
  mariadb --protocol=tcp -h "${FALCON_DB_HOST:-127.0.0.1}" -P "${FALCON_DB_PORT:-3306}" \
    -u "${FALCON_DB_USER:-falcon}" -p"${FALCON_DB_PASSWORD:-falcon}" --default-character-set=utf8mb4 < "$f"
done
