#!/usr/bin/env bash
# Creates a database on the MariaDB at 127.0.0.1:3306 and loads every file under db/:
# tables, then views, then procedures; then a user for the program.
# Usage: bash db/load.sh [database]   (default freightOffice; an existing database is dropped first)
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
DB=${1:-freightOffice}
SQL="mariadb --no-defaults -uroot -h127.0.0.1 -P3306"
$SQL -e "DROP DATABASE IF EXISTS \`$DB\`; CREATE DATABASE \`$DB\` CHARACTER SET utf8mb4"
for f in "$here"/tables/*.sql; do [ -e "$f" ] && $SQL "$DB" < "$f"; done
# views may use other views: load them until none is left or no more succeed
pending=$(ls "$here"/views/*.sql 2>/dev/null || true)
while [ -n "$pending" ]; do
  left=""
  for f in $pending; do $SQL "$DB" < "$f" 2>/dev/null || left="$left $f"; done
  [ "$left" = " $(echo $pending)" ] && { for f in $left; do $SQL "$DB" < "$f"; done; }
  pending=$left
done
for f in "$here"/procedures/*.sql; do [ -e "$f" ] && $SQL "$DB" < "$f"; done
$SQL -e "CREATE USER IF NOT EXISTS 'freight'@'localhost' IDENTIFIED BY 'freight';
CREATE USER IF NOT EXISTS 'freight'@'127.0.0.1' IDENTIFIED BY 'freight';
GRANT ALL ON \`$DB\`.* TO 'freight'@'localhost'; GRANT ALL ON \`$DB\`.* TO 'freight'@'127.0.0.1';
GRANT SELECT ON mysql.proc TO 'freight'@'localhost'; GRANT SELECT ON mysql.proc TO 'freight'@'127.0.0.1'"
echo "loaded db/ into $DB"
