#!/bin/bash
# Starts MariaDB if needed, creates the databases entries and entries_support (and entries_shadow, where
# formUsers copies each user save) and the program's user, then loads db/entries/*.sql and db/entries_support/*.sql in name order.
# Usage: bash db/load.sh [--reset]   (--reset drops and recreates the databases; without it a database
# that already has tables is left as it is)
set -e
cd "$(dirname "$0")"
[ "$(id -u)" = 0 ] && S= || S=sudo
SQL="$S mysql -u root --default-character-set=utf8mb4"
if ! $S mysqladmin -u root ping >/dev/null 2>&1; then
  ( # the server must not inherit the caller's descriptors (e.g. the lock of `flock /tmp/db.lock`)
    for fd in $(ls /proc/$BASHPID/fd); do [ "$fd" -gt 2 ] && eval "exec $fd>&-"; done
    $S service mariadb start >/dev/null 2>&1 || {
      $S mkdir -p /run/mysqld && $S chown mysql:mysql /run/mysqld
      $S sh -c 'nohup mysqld_safe >/dev/null 2>&1 &'; } )
  for i in $(seq 60); do $S mysqladmin -u root ping >/dev/null 2>&1 && break; sleep 1; done
fi
for db in entries entries_support entries_shadow; do
  [ "$1" = --reset ] && $SQL -e "DROP DATABASE IF EXISTS $db"
  $SQL -e "CREATE DATABASE IF NOT EXISTS $db CHARACTER SET utf8mb4"
done
for h in localhost 127.0.0.1; do
  $SQL -e "CREATE USER IF NOT EXISTS 'entries'@'$h' IDENTIFIED BY 'entries';
    GRANT ALL PRIVILEGES ON entries.* TO 'entries'@'$h'; GRANT ALL PRIVILEGES ON entries_support.* TO 'entries'@'$h';
    GRANT ALL PRIVILEGES ON entries_shadow.* TO 'entries'@'$h'"
done
for db in entries entries_support; do
  [ "$($SQL -N -e "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema='$db'")" = 0 ] || continue
  for f in $db/*.sql; do
    [ -e "$f" ] || continue
    $SQL $db < "$f" || { echo "load.sh: $f failed" >&2; exit 1; }
  done
done
echo "load.sh: databases entries and entries_support ready"
