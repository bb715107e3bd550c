#!/bin/bash
# Installs MariaDB when missing, starts it, loads db/taltavel.sql afresh, creates the user that
# tests/App.config and example/App.config name (taltavel/taltavel), then builds and runs the tests.
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v mysqld_safe >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mariadb-server
fi
if ! mysqladmin ping >/dev/null 2>&1; then
  (mysqld_safe </dev/null >/dev/null 2>&1 &)
  for i in $(seq 1 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mysql -e "DROP DATABASE IF EXISTS taltavel; DROP DATABASE IF EXISTS ecom;"
mysql < db/taltavel.sql
# Branch 69 is the fixed 'TODAS' row that sucursalesTableAdapter.FillBySucuTodas adds: the tests' own branches come after it.
mysql -e "ALTER TABLE taltavel.sucursales AUTO_INCREMENT = 100"
for h in localhost 127.0.0.1; do
  mysql -e "CREATE USER IF NOT EXISTS 'taltavel'@'$h' IDENTIFIED BY 'taltavel';
            GRANT ALL ON taltavel.* TO 'taltavel'@'$h'; GRANT ALL ON ecom.* TO 'taltavel'@'$h';"
done
dotnet test tests/modDataSet.Tests.vbproj "$@"
