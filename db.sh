#!/usr/bin/env bash
# Starts MariaDB on 127.0.0.1:3306 unless it already answers, then makes each database named
# (default: tas) with the user tas/tas and loads src/tas.sql into each one that is new, so that a
# seed deleted since does not come back.
set -e
here=$(cd "$(dirname "$0")" && pwd)
D=${TAS_DB_DIR:-/tmp/tas-mariadb}
sql="mariadb --socket=$D/run/mysqld.sock -u root"
if ! mariadb-admin --socket=$D/run/mysqld.sock ping >/dev/null 2>&1; then
  mkdir -p $D/data $D/run
  chmod 755 $D
  chown mysql:mysql $D/data $D/run
  [ -d $D/data/mysql ] || mariadb-install-db --no-defaults --user=mysql --datadir=$D/data --skip-test-db >/dev/null
  /usr/sbin/mariadbd --no-defaults --user=mysql --datadir=$D/data --socket=$D/run/mysqld.sock \
    --pid-file=$D/run/mysqld.pid --log-error=$D/run/error.log --bind-address=127.0.0.1 --port=3306 \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci &
  for i in $(seq 100); do
    mariadb-admin --socket=$D/run/mysqld.sock ping >/dev/null 2>&1 && break
    sleep 0.2
  done
fi
for db in ${@:-tas}; do
  ada=$($sql -N -e "SHOW DATABASES LIKE '$db'")
  $sql -e "CREATE DATABASE IF NOT EXISTS $db;
    CREATE USER IF NOT EXISTS 'tas'@'127.0.0.1' IDENTIFIED BY 'tas'; GRANT ALL ON $db.* TO 'tas'@'127.0.0.1';
    CREATE USER IF NOT EXISTS 'tas'@'localhost' IDENTIFIED BY 'tas'; GRANT ALL ON $db.* TO 'tas'@'localhost';"
  [ -n "$ada" ] || $sql $db < "$here/src/tas.sql"
done
