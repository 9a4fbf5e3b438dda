#!/usr/bin/env bash
# Sets MariaDB's root password (the one cseBackup.vb uses) and loads db/schema.sql into a fresh iusdb.
# Usage: bash db/setup.sh [root-password]   (MariaDB must run with lower_case_table_names=1)
set -euo pipefail
PASS=${1:-DB_PASSWORD}
cd "$(dirname "$0")"
if mysql -uroot -e 'SELECT 1' >/dev/null 2>&1; then M=(mysql -uroot); else M=(mysql -uroot -p"$PASS"); fi
"${M[@]}" <<SQL
ALTER USER 'root'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD('$PASS') OR unix_socket;
CREATE USER IF NOT EXISTS 'root'@'127.0.0.1' IDENTIFIED BY '$PASS';
GRANT ALL PRIVILEGES ON *.* TO 'root'@'127.0.0.1' WITH GRANT OPTION;
DROP DATABASE IF EXISTS iusdb;
SQL
for f in schema.sql data.sql; do [ -f "$f" ] && "${M[@]}" < "$f"; done
echo "iusdb loaded"
