#!/usr/bin/env bash
# Installs MariaDB from Debian if missing, starts it, makes root's password match the one
# written in code.vb and My/Settings.Designer.vb, and loads projectleather.sql.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
password=YOUR_PASSWORD
if ! command -v mysqld >/dev/null; then
  apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q mariadb-server
fi
if ! mysqladmin --protocol=socket -uroot -p"$password" ping >/dev/null 2>&1 && ! mysqladmin -uroot ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe >/dev/null 2>&1 &)
  for _ in $(seq 60); do mysqladmin -uroot -p"$password" ping >/dev/null 2>&1 || mysqladmin -uroot ping >/dev/null 2>&1 && break; sleep 1; done
fi
if mysql -uroot -e "select 1" >/dev/null 2>&1; then
  mysql -uroot -e "ALTER USER 'root'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD('$password') OR unix_socket; FLUSH PRIVILEGES;"
fi
mysql -uroot -p"$password" < "$here/projectleather.sql"
