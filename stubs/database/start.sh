#!/usr/bin/env bash
# Stands in for the Oracle database server the program was written for: a MariaDB server of its own
# (127.0.0.1:3307, databases reports and pk_tasks, user reports / reports_pw), loaded with schema.sql
# and sample-data.sql each time it starts.
#   bash start.sh          start it (does nothing when it is already running)
#   bash start.sh stop     stop it
# As in Oracle, || concatenates, names are case-blind and an empty string is NULL (so a filter sent as ""
# matches as one sent as Nothing).
# The data folder is ${TMPDIR:-/tmp}/dalvatro-db.
set -euo pipefail
HERE="$(cd "$(dirname "$0")" && pwd)"
ROOT="${TMPDIR:-/tmp}/dalvatro-db"
PORT=3307
SOCK="$ROOT/run/mysqld.sock"
PID="$ROOT/run/mysqld.pid"
M="mariadb --no-defaults -uroot --socket=$SOCK --default-character-set=utf8mb4"

running() { [ -f "$PID" ] && kill -0 "$(cat "$PID")" 2>/dev/null; }

if [ "${1:-start}" = stop ]; then
  if running; then
    kill "$(cat "$PID")"
    for _ in $(seq 1 60); do running || break; sleep 0.5; done
  fi
  exit 0
fi

running && exit 0

if ! command -v mariadbd >/dev/null && [ ! -x /usr/sbin/mariadbd ]; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q mariadb-server mariadb-client
fi

mkdir -p "$ROOT/run"
if [ ! -d "$ROOT/data/mysql" ]; then
  rm -rf "$ROOT/data"
  mkdir -p "$ROOT/data"
  chown -R mysql:mysql "$ROOT"
  mariadb-install-db --no-defaults --user=mysql --datadir="$ROOT/data" --auth-root-authentication-method=socket \
    --skip-test-db --lower-case-table-names=1 >"$ROOT/install.log" 2>&1
fi
chown -R mysql:mysql "$ROOT"

nohup /usr/sbin/mariadbd --no-defaults --user=mysql --datadir="$ROOT/data" --socket="$SOCK" --pid-file="$PID" \
  --bind-address=127.0.0.1 --port=$PORT --skip-name-resolve \
  --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci --lower-case-table-names=1 \
  --old-mode=UTF8_IS_UTF8MB3,NO_NULL_COLLATION_IDS \
  --sql-mode=PIPES_AS_CONCAT,EMPTY_STRING_IS_NULL,STRICT_TRANS_TABLES,ERROR_FOR_DIVISION_BY_ZERO,NO_AUTO_CREATE_USER,NO_ENGINE_SUBSTITUTION \
  --log-error="$ROOT/error.log" >"$ROOT/mariadbd.out" 2>&1 &

for _ in $(seq 1 120); do $M -e 'SELECT 1' >/dev/null 2>&1 && break; sleep 0.5; done
$M -e 'SELECT 1' >/dev/null

# Each start loads the schema and the sample data afresh.
$M <<'SQL'
DROP DATABASE IF EXISTS reports;
DROP DATABASE IF EXISTS pk_tasks;
CREATE DATABASE reports CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE DATABASE pk_tasks CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE USER IF NOT EXISTS 'reports'@'127.0.0.1' IDENTIFIED BY 'reports_pw';
GRANT ALL PRIVILEGES ON reports.* TO 'reports'@'127.0.0.1';
GRANT ALL PRIVILEGES ON pk_tasks.* TO 'reports'@'127.0.0.1';
SQL
$M < "$HERE/schema.sql"
$M < "$HERE/sample-data.sql"
