#!/bin/bash
# Stand-in for the maker's online registration server: starts MariaDB on this machine, makes the
# database and the user that the WebDbConnectionString setting names, and loads schema.sql.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
service mariadb start >/dev/null 2>&1 || service mysql start >/dev/null 2>&1 || true
for i in $(seq 1 30); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
mysql -u root <<'SQL'
CREATE DATABASE IF NOT EXISTS telbetia_web DEFAULT CHARSET utf8mb4;
CREATE USER IF NOT EXISTS 'telbetia'@'localhost' IDENTIFIED BY 'telbetia';
CREATE USER IF NOT EXISTS 'telbetia'@'127.0.0.1' IDENTIFIED BY 'telbetia';
GRANT ALL ON telbetia_web.* TO 'telbetia'@'localhost';
GRANT ALL ON telbetia_web.* TO 'telbetia'@'127.0.0.1';
FLUSH PRIVILEGES;
SQL
mysql -u root telbetia_web < "$here/schema.sql"
