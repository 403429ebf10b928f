#!/bin/bash
# Starts the program's own MariaDB server (lower_case_table_names=1) on localhost and loads the
# schema (payroll.sql) into the database `payroll`, with the user payroll/payroll of the default
# settings. Does nothing to a server that is already up, apart from loading the schema.
set -e
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
DIR="${PAYROLL_DB_DIR:-/tmp/payroll-mariadb}"
PORT="${PAYROLL_DB_PORT:-3306}"
SOCK="$DIR/mysqld.sock"
if ! mariadb-admin --socket="$SOCK" ping >/dev/null 2>&1; then
  if [ ! -d "$DIR/data/mysql" ]; then
    mkdir -p "$DIR/data"
    mariadb-install-db --no-defaults --user=root --datadir="$DIR/data" --auth-root-authentication-method=socket >"$DIR/install.log" 2>&1
  fi
  mariadbd --no-defaults --user=root --datadir="$DIR/data" --socket="$SOCK" --port="$PORT" \
    --bind-address=127.0.0.1 --lower-case-table-names=1 --skip-name-resolve \
    --pid-file="$DIR/mysqld.pid" --log-error="$DIR/error.log" &
  for i in $(seq 60); do mariadb-admin --socket="$SOCK" ping >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb --socket="$SOCK" -e "CREATE USER IF NOT EXISTS 'payroll'@'%' IDENTIFIED BY 'payroll';
  GRANT ALL ON *.* TO 'payroll'@'%'; CREATE DATABASE IF NOT EXISTS payroll;"
mariadb --socket="$SOCK" payroll < "$ROOT/PayrollManagementSystem/payroll.sql"
