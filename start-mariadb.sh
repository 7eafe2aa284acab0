#!/usr/bin/env bash
# Starts MariaDB on 127.0.0.1:3306 for DictionaryForm (unless something answers there already), with
# the database and user "dictionary" that src/UI/Example/App.config names. Its files go to the folder
# given as $1 (default data/mariadb). Installs MariaDB and its ODBC driver from Debian when missing.
set -uo pipefail
dir=$(realpath -m "${1:-data/mariadb}")
if ! command -v mariadbd >/dev/null || ! odbcinst -q -d 2>/dev/null | grep -q "MariaDB Unicode"; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mariadb-server odbc-mariadb unixodbc >/dev/null
fi
(exec 3<>/dev/tcp/127.0.0.1/3306) 2>/dev/null && exit 0
mkdir -p "$dir"
[ -d "$dir/mysql" ] || mariadb-install-db --no-defaults --datadir="$dir" --user=root >/dev/null || exit 1
mariadbd --no-defaults --datadir="$dir" --socket="$dir/sock" --pid-file="$dir/pid" --port=3306 \
  --bind-address=127.0.0.1 --user=root >"$dir/log" 2>&1 &
for _ in $(seq 150); do (exec 3<>/dev/tcp/127.0.0.1/3306) 2>/dev/null && break; sleep 0.2; done
mariadb --no-defaults -S "$dir/sock" -u root -e "DROP USER IF EXISTS ''@'localhost', ''@'$(hostname)';
  CREATE DATABASE IF NOT EXISTS dictionary;
  CREATE USER IF NOT EXISTS 'dictionary'@'%' IDENTIFIED BY 'dictionary';
  GRANT ALL ON dictionary.* TO 'dictionary'@'%';"
