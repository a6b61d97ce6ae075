#!/bin/bash
# Starts what stands in for the program's SQL Server: MariaDB as a plain process with its own data
# folder (loaded from db/), then stubs/SqlServer on 127.0.0.1:1433; then the SVE stand-in
# (scripts/sve.sh). Re-runnable.
#   scripts/services.sh [start]   start (or reload db/ if already running)
#   scripts/services.sh stop      stop both
# Settings: RENVALIO_DATA (default /tmp/renvalio-data), MARIADB_PORT (3306), SQLSERVER_PORT (1433);
# RENVALIO_FRESH=1 makes the database anew from db/ (scripts/test.sh sets it).
set -u
ROOT=$(cd "$(dirname "$0")/.." && pwd)
DATA=${RENVALIO_DATA:-/tmp/renvalio-data}
MPORT=${MARIADB_PORT:-3306}
SPORT=${SQLSERVER_PORT:-1433}
CNF=$DATA/my.cnf
DB=$(grep -o 'DB_KayserConnectionString" connectionString="[^"]*' "$ROOT/src/app.config" | grep -o 'Initial Catalog=[^;]*' | cut -d= -f2)
sql() { mariadb --defaults-file="$CNF" "$@"; }
up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
alive() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }

if [ "${1:-start}" = stop ]; then
  alive "$DATA/sqlserver.pid" && kill "$(cat "$DATA/sqlserver.pid")"
  alive "$DATA/mariadb.pid" && mariadb-admin --defaults-file="$CNF" shutdown
  rm -f "$DATA/sqlserver.pid"
  bash "$ROOT/scripts/sve.sh" stop
  exit 0
fi

mkdir -p "$DATA/db"
cat > "$CNF" <<EOF
[client]
user=$(id -un)
socket=$DATA/mariadb.sock
[mariadbd]
datadir=$DATA/db
socket=$DATA/mariadb.sock
port=$MPORT
bind-address=127.0.0.1
pid-file=$DATA/mariadb.pid
log-error=$DATA/mariadb.log
user=$(id -un)
lower_case_table_names=1
character-set-server=utf8mb4
collation-server=utf8mb4_general_ci
skip-log-bin
EOF

if ! alive "$DATA/mariadb.pid"; then
  [ -d "$DATA/db/mysql" ] || mariadb-install-db --defaults-file="$CNF" --skip-test-db > "$DATA/install.log" 2>&1 \
    || { cat "$DATA/install.log"; exit 1; }
  mariadbd --defaults-file="$CNF" > /dev/null 2>&1 &
  for _ in $(seq 60); do mariadb-admin --defaults-file="$CNF" ping > /dev/null 2>&1 && break; sleep 1; done
fi
mariadb-admin --defaults-file="$CNF" ping > /dev/null 2>&1 || { tail -20 "$DATA/mariadb.log"; exit 1; }

[ -n "${RENVALIO_FRESH:-}" ] && { sql -e "DROP DATABASE IF EXISTS \`$DB\`" || exit 1; }
sql -e "CREATE DATABASE IF NOT EXISTS \`$DB\`;
  CREATE USER IF NOT EXISTS 'renvalio'@'127.0.0.1' IDENTIFIED BY 'renvalio';
  CREATE USER IF NOT EXISTS 'renvalio'@'localhost' IDENTIFIED BY 'renvalio';
  GRANT ALL ON *.* TO 'renvalio'@'127.0.0.1'; GRANT ALL ON *.* TO 'renvalio'@'localhost';" || exit 1

# Loads each file of a folder; files that fail (one view on another, a key on a later table) are
# tried again while each round loads at least one more.
load() {
  local pending=("$ROOT"/db/$1/*.sql) left f
  [ -e "${pending[0]}" ] || return 0
  while :; do
    left=()
    for f in "${pending[@]}"; do sql "$DB" < "$f" 2> "$DATA/load.err" || left+=("$f"); done
    [ ${#left[@]} -eq 0 ] && return 0
    [ ${#left[@]} -eq ${#pending[@]} ] && break
    pending=("${left[@]}")
  done
  for f in "${left[@]}"; do echo "services.sh: ${f#$ROOT/} did not load: $(sql "$DB" < "$f" 2>&1 | head -1)" >&2; done
}
load tables; load procedures; load seed

if ! alive "$DATA/sqlserver.pid"; then
  dotnet build "$ROOT/stubs/SqlServer/SqlServer.vbproj" -v q -nologo -o "$DATA/sqlserver" > "$DATA/sqlserver-build.log" 2>&1 \
    || { grep -E "error" "$DATA/sqlserver-build.log" | sort -u; exit 1; }
  RENVALIO_MARIADB="Server=127.0.0.1;Port=$MPORT;User ID=renvalio;Password=renvalio" \
    nohup dotnet "$DATA/sqlserver/SqlServer.dll" "$SPORT" > "$DATA/sqlserver.log" 2>&1 &
  echo $! > "$DATA/sqlserver.pid"
fi
for _ in $(seq 60); do up "$SPORT" && break; sleep 0.5; done
up "$SPORT" || { cat "$DATA/sqlserver.log"; exit 1; }
bash "$ROOT/scripts/sve.sh" || exit 1
echo "MariaDB on 127.0.0.1:$MPORT (database $DB), SQL Server stand-in on 127.0.0.1:$SPORT, SVE stand-in on 127.0.0.1:8089; logs in $DATA"
