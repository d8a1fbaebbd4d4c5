#!/usr/bin/env bash
# Starts MariaDB (if it is not running) with the root password the code names, then loads the
# shipped schema and start rows (*/db/*.sql, in name order). Used by .ci/run and the start commands.
set -e
cd "$(dirname "$0")/.."
if ! mysqladmin ping -uroot -pYOUR_PASSWORD --silent 2>/dev/null && ! mysqladmin ping -uroot --silent 2>/dev/null; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  [ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql >/dev/null
  (mariadbd --user=mysql --bind-address=127.0.0.1 >/tmp/mariadb.log 2>&1 &)
  for i in $(seq 60); do mysqladmin ping -uroot --silent 2>/dev/null || mysqladmin ping -uroot -pYOUR_PASSWORD --silent 2>/dev/null && break; sleep 1; done
fi
if mysql -uroot -e 'SELECT 1' >/dev/null 2>&1; then
  mysql -uroot -e "ALTER USER 'root'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD('YOUR_PASSWORD'); CREATE USER IF NOT EXISTS 'root'@'127.0.0.1' IDENTIFIED BY 'YOUR_PASSWORD'; GRANT ALL ON *.* TO 'root'@'127.0.0.1' WITH GRANT OPTION; FLUSH PRIVILEGES;"
fi
for f in $(ls */db/*.sql 2>/dev/null | sort -t/ -k3); do
  mysql -uroot -pYOUR_PASSWORD < "$f"
done
