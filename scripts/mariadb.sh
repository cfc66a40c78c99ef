#!/usr/bin/env bash
# A MariaDB private to this checkout, on 127.0.0.1 only.
#   scripts/mariadb.sh start DATADIR PORT   starts it; a new DATADIR first gets the database
#                                           asajasocios, its user asaja and src/asajasocios.sql
#   scripts/mariadb.sh stop DATADIR         stops it
set -euo pipefail
export PATH=$PATH:/usr/sbin:/usr/bin
dir=$(realpath -m "$2")
case $1 in
start)
  new=0
  if [ ! -d "$dir/mysql" ]; then
    mkdir -p "$dir"
    mariadb-install-db --user=root --datadir="$dir" >"$dir/install.log" 2>&1
    new=1
  fi
  mariadbd --user=root --datadir="$dir" --socket="$dir/sock" --pid-file="$dir/pid" \
    --port="$3" --bind-address=127.0.0.1 >"$dir/server.log" 2>&1 &
  for _ in $(seq 120); do
    mariadb -S "$dir/sock" -uroot -e "SELECT 1" >/dev/null 2>&1 && break
    sleep 0.5
  done
  if [ $new = 1 ]; then
    mariadb -S "$dir/sock" -uroot -e "CREATE DATABASE asajasocios;
      CREATE USER 'asaja'@'127.0.0.1' IDENTIFIED BY 'asaja';
      GRANT ALL ON asajasocios.* TO 'asaja'@'127.0.0.1';"
    mariadb -S "$dir/sock" -uroot asajasocios <"$(dirname "$0")/../src/asajasocios.sql"
  fi
  ;;
stop)
  mariadb-admin -S "$dir/sock" -uroot shutdown
  ;;
esac
