#!/usr/bin/env bash
# Installs MariaDB if it is missing, starts it, lets root log in over TCP with the empty password
# that the program uses, and loads db/schema.sql into rental_system.
set -e
cd "$(dirname "$0")"
if ! command -v mysqld >/dev/null; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mariadb-server >/dev/null
fi
mysqladmin ping >/dev/null 2>&1 || service mariadb start >/dev/null
mysql -u root -e "ALTER USER 'root'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD('') OR unix_socket"
mysql -u root < schema.sql
