#!/usr/bin/env bash
# Starts MariaDB on localhost (the stand-in for the Oracle database) unless it runs already, creates the
# database h8202mt and its user, and loads the schema (src/DB/H8202MT.sql) and the sample data when the
# database is new or when called as `db.sh reset`.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
if ! mysqladmin ping --silent >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  [ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql >/dev/null
  (setsid mysqld_safe --user=mysql >/dev/null 2>&1 &)
  for _ in $(seq 60); do mysqladmin ping --silent >/dev/null 2>&1 && break; sleep 1; done
fi
mysql -uroot <<'SQL'
CREATE DATABASE IF NOT EXISTS h8202mt CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'h8202mt'@'localhost' IDENTIFIED BY 'h8202mt';
CREATE USER IF NOT EXISTS 'h8202mt'@'127.0.0.1' IDENTIFIED BY 'h8202mt';
GRANT ALL ON h8202mt.* TO 'h8202mt'@'localhost';
GRANT ALL ON h8202mt.* TO 'h8202mt'@'127.0.0.1';
SQL
if [ "${1:-}" = reset ] || [ -z "$(mysql -uroot -N h8202mt -e "SHOW TABLES LIKE 'TENPO'")" ]; then
  mysql -uroot h8202mt < "$here/../src/DB/H8202MT.sql"
  mysql -uroot h8202mt < "$here/sample.sql"
fi
