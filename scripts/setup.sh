#!/usr/bin/env bash
# Installs what the project needs (where missing), starts MariaDB on 127.0.0.1:3306 (if nothing
# answers there) and loads db/ into freightOffice when that database does not exist yet.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v xvfb-run >/dev/null || need="$need xvfb"
# the mail test's SMTP server (scripts/mailserver.sh)
/usr/bin/python3 -c "import aiosmtpd" 2>/dev/null || need="$need python3-aiosmtpd"
command -v mysqld >/dev/null || [ -x /usr/sbin/mysqld ] || need="$need mariadb-server"
if [ -n "$need" ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
command -v dotnet >/dev/null || { echo "the .NET SDK (dotnet) is needed"; exit 1; }
if ! mysqladmin --no-defaults -uroot -h127.0.0.1 -P3306 ping >/dev/null 2>&1; then
  D=${FREIGHT_DB_DIR:-/var/tmp/freightdb}
  # Table names case-insensitive, as on the Windows servers the program's SQL was written for
  # (it writes `Currency` and `currency` alike).
  if [ ! -d "$D/mysql" ]; then
    mariadb-install-db --no-defaults --user=root --datadir="$D" --lower-case-table-names=1 \
      --auth-root-authentication-method=normal --skip-test-db >/dev/null
  fi
  nohup /usr/sbin/mysqld --no-defaults --user=root --datadir="$D" --socket="$D.sock" --port=3306 --lower-case-table-names=1 \
    --bind-address=127.0.0.1 --pid-file="$D.pid" --log-error="$D.err" >/dev/null 2>&1 </dev/null &
  for i in $(seq 1 120); do
    mysqladmin --no-defaults -uroot -h127.0.0.1 -P3306 ping >/dev/null 2>&1 && break; sleep 0.5
  done
fi
if ! mariadb --no-defaults -uroot -h127.0.0.1 -P3306 -e "USE freightOffice" >/dev/null 2>&1; then
  bash "$top/db/load.sh" freightOffice
fi
