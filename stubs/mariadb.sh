#!/bin/bash
# Starts the local MariaDB (no systemd) and loads the cmysew schema and its seed rows; safe to run twice.
set -e
PW="${DB_ROOT_PASSWORD:-testpw}"
here=$(cd "$(dirname "$0")" && pwd)
command -v mariadbd >/dev/null || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mariadb-server >/dev/null; }
mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
[ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql --datadir=/var/lib/mysql >/dev/null
if ! mariadb-admin --socket=/run/mysqld/mysqld.sock -uroot ping >/dev/null 2>&1; then
  nohup mariadbd --user=mysql --datadir=/var/lib/mysql --bind-address=127.0.0.1 --port=3306 \
      --socket=/run/mysqld/mysqld.sock --skip-log-bin >"${TMPDIR:-/tmp}/mariadb.log" 2>&1 &
  for i in $(seq 1 60); do mariadb-admin --socket=/run/mysqld/mysqld.sock -uroot ping >/dev/null 2>&1 && break; sleep 0.5; done
fi
mariadb --socket=/run/mysqld/mysqld.sock -uroot <<SQL
ALTER USER root@localhost IDENTIFIED VIA unix_socket OR mysql_native_password USING PASSWORD('$PW');
CREATE USER IF NOT EXISTS root@'127.0.0.1' IDENTIFIED BY '$PW';
GRANT ALL ON *.* TO root@'127.0.0.1' WITH GRANT OPTION;
SQL
mariadb --socket=/run/mysqld/mysqld.sock -uroot < "$here/../src/sql/cmysew.sql"
mariadb --socket=/run/mysqld/mysqld.sock -uroot cmysew < "$here/cmysew-seed.sql"
