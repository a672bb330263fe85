#!/bin/bash
# Starts the SQL Server stand-in: MariaDB in a data folder of its own, the MIMENIA database
# (from MIMENIA/sql/schema.sql, through the stand-in) when absent, then the TDS listener.
# Does nothing for a part that already runs. Settings (environment):
#   MIMENIA_DB_DIR (default ~/.mimenia-db), MIMENIA_DB_PORT (3307), MIMENIA_SQL_PORT (1433)
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
ROOT="$(cd "$HERE/../.." && pwd)"
DIR="${MIMENIA_DB_DIR:-$HOME/.mimenia-db}"
DBPORT="${MIMENIA_DB_PORT:-3307}"
PORT="${MIMENIA_SQL_PORT:-1433}"
SOCK="$DIR/mysqld.sock"
export MIMENIA_MARIADB="Server=$SOCK;Protocol=Unix;User ID=root"
mkdir -p "$DIR"

up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
wait_for() { for _ in $(seq 1 "$3"); do "$1" "$2" && return 0; sleep 0.5; done; echo "$2 not up (see $DIR/*.err, *.log)" >&2; return 1; }
db_up() { mariadb-admin --no-defaults --socket="$1" -uroot ping >/dev/null 2>&1; }

if ! db_up "$SOCK"; then
  if [ ! -d "$DIR/data/mysql" ]; then
    mariadb-install-db --no-defaults --datadir="$DIR/data" --user="$(id -un)" --auth-root-authentication-method=normal \
      --skip-test-db --lower-case-table-names=1 >"$DIR/install.log" 2>&1
  fi
  nohup mariadbd --no-defaults --datadir="$DIR/data" --socket="$SOCK" --port="$DBPORT" --bind-address=127.0.0.1 \
    --user="$(id -un)" --pid-file="$DIR/mysqld.pid" --log-error="$DIR/mysqld.err" --lower-case-table-names=1 \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_uca1400_as_ci --skip-name-resolve \
    --innodb-buffer-pool-size=64M </dev/null >/dev/null 2>&1 &
  wait_for db_up "$SOCK" 60
fi

DLL="$HERE/bin/Release/net10.0/SqlServer.dll"
build() { [ -n "$BUILT" ] || dotnet build "$HERE/SqlServer.vbproj" -c Release -nologo -v q >"$DIR/build.log" 2>&1 || { cat "$DIR/build.log"; exit 1; }; BUILT=1; }
SCHEMA="$ROOT/MIMENIA/sql/schema.sql"
if [ -f "$SCHEMA" ] && ! mariadb --no-defaults --socket="$SOCK" -uroot -e "USE MIMENIA" >/dev/null 2>&1; then
  build
  dotnet "$DLL" --create MIMENIA "$SCHEMA"
fi
if ! up "$PORT"; then
  build
  nohup dotnet "$DLL" --port "$PORT" </dev/null >>"$DIR/sqlserver.log" 2>&1 &
  wait_for up "$PORT" 60
fi
