#!/usr/bin/env bash
# Stand-in for the SQL Server of EVNOBEX: starts a real MariaDB (data folder, 127.0.0.1, database
# EVNOBEX, user sa, the scripts of 003_EVNOBEX/db/) and in front of it the TDS server of
# stubs/TdsServer (the SQL Server stand-in on 127.0.0.1:1433), and seeds the current user's Mono
# registry with the server the program reads. `stop` stops what `start` started.
#
#   bash stubs/database.sh start|stop|status
#
# Environment: EVNOBEX_DB_DIR (data and logs, default /tmp/evnobex-db), EVNOBEX_DB_PORT (3306),
# EVNOBEX_TDS_PORT (1433), EVNOBEX_DB_KEEP=1 (keep the rows of an earlier run).
# A start that starts MariaDB drops the database EVNOBEX and loads 003_EVNOBEX/db/ afresh (unless
# EVNOBEX_DB_KEEP=1 and the files did not change); a start while it runs reloads only when the
# files changed, so a second start never loads anything twice.
set -u
RAIZ=$(cd "$(dirname "$0")/.." && pwd)
HOME=${HOME:-$(getent passwd "$(id -u)" | cut -d: -f6)}
. "$RAIZ/stubs/database.conf"
BASE=${EVNOBEX_DB_DIR:-/tmp/evnobex-db}
DB_PORT=${EVNOBEX_DB_PORT:-3306}
TDS_PORT=${EVNOBEX_TDS_PORT:-1433}
SOCK="$BASE/mariadbd.sock"
CNF="$BASE/my.cnf"
SQL_DIR="$RAIZ/003_EVNOBEX/db"

vivo() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }
puerto_abierto() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
sql_root() { mariadb --no-defaults --socket="$SOCK" -uroot --default-character-set=utf8mb4 "$@"; }

sembrar_registro() {
  # Mono keeps HKCU under ~/.mono/registry/CurrentUser, one lower-case folder per key, values in values.xml.
  local dir="$HOME/.mono/registry/CurrentUser/software/telrelin/suapoa/servidores/server01"
  local pw=${EVNOBEX_SA_PASSWORD//&/&amp;}; pw=${pw//</&lt;}; pw=${pw//>/&gt;}
  mkdir -p "$dir"
  cat > "$dir/values.xml" <<XML
<values>
<value name="Servidor"
type="string">127.0.0.1,$TDS_PORT</value>
<value name="Base_Datos"
type="string">EVNOBEX</value>
<value name="Password"
type="string">$pw</value>
</values>
XML
  echo "registry: HKCU\\Software\\Telrelin\\SUAPOA\\Servidores\\Server01 -> 127.0.0.1,$TDS_PORT EVNOBEX ($dir)"
}

FRESCO=0
iniciar_mariadb() {
  if vivo "$BASE/mariadbd.pid"; then echo "mariadb: already running"; return 0; fi
  FRESCO=1
  mkdir -p "$BASE"
  cat > "$CNF" <<CNF
[mariadbd]
datadir=$BASE/data
socket=$SOCK
port=$DB_PORT
bind-address=127.0.0.1
pid-file=$BASE/mariadbd.pid
log-error=$BASE/mariadbd.err
lower_case_table_names=1
character-set-server=utf8mb4
collation-server=utf8mb4_general_ci
skip-log-bin
# SQL Server keeps idle connections open and takes large values.
wait_timeout=31536000
max_allowed_packet=256M
user=$(id -un)
CNF
  if [ ! -d "$BASE/data/mysql" ]; then
    rm -rf "$BASE/data"
    mariadb-install-db --defaults-file="$CNF" --skip-test-db >"$BASE/install.log" 2>&1 \
      || { echo "mariadb-install-db failed, see $BASE/install.log" >&2; return 1; }
  fi
  nohup mariadbd --defaults-file="$CNF" >/dev/null 2>&1 &
  for _ in $(seq 1 60); do
    mariadb-admin --no-defaults --socket="$SOCK" -uroot ping >/dev/null 2>&1 && { echo "mariadb: up on 127.0.0.1:$DB_PORT"; return 0; }
    sleep 0.5
  done
  echo "mariadbd did not start, see $BASE/mariadbd.err" >&2; return 1
}

cargar_base() {
  local pw=${EVNOBEX_SA_PASSWORD//\'/\'\'}
  sql_root -e "CREATE DATABASE IF NOT EXISTS EVNOBEX CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
    CREATE USER IF NOT EXISTS 'sa'@'localhost' IDENTIFIED BY '$pw';
    CREATE USER IF NOT EXISTS 'sa'@'127.0.0.1' IDENTIFIED BY '$pw';
    ALTER USER 'sa'@'localhost' IDENTIFIED BY '$pw';
    ALTER USER 'sa'@'127.0.0.1' IDENTIFIED BY '$pw';
    GRANT ALL PRIVILEGES ON *.* TO 'sa'@'localhost' WITH GRANT OPTION;
    GRANT ALL PRIVILEGES ON *.* TO 'sa'@'127.0.0.1' WITH GRANT OPTION;" || return 1
  local archivos=()
  if [ -d "$SQL_DIR" ]; then
    while IFS= read -r f; do archivos+=("$f"); done < <(find "$SQL_DIR" -maxdepth 1 -name '*.sql' | LC_ALL=C sort)
  fi
  local huella
  huella=$( { for f in "${archivos[@]}"; do echo "$f"; cat "$f"; done; } | sha256sum | cut -d' ' -f1)
  if { [ $FRESCO = 0 ] || [ "${EVNOBEX_DB_KEEP:-0}" = 1 ]; } && [ -f "$BASE/loaded.sha" ] && [ "$(cat "$BASE/loaded.sha")" = "$huella" ]; then
    echo "database EVNOBEX: already loaded (${#archivos[@]} files unchanged)"; return 0
  fi
  rm -f "$BASE/loaded.sha"
  sql_root -e "DROP DATABASE IF EXISTS EVNOBEX; CREATE DATABASE EVNOBEX CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;" || return 1
  for f in "${archivos[@]}"; do
    sql_root EVNOBEX < "$f" || { echo "loading $f failed" >&2; return 1; }
  done
  echo "$huella" > "$BASE/loaded.sha"
  echo "database EVNOBEX: loaded ${#archivos[@]} files from 003_EVNOBEX/db"
}

iniciar_tds() {
  if vivo "$BASE/tds.pid" && puerto_abierto "$TDS_PORT"; then echo "tds: already running"; return 0; fi
  dotnet build "$RAIZ/stubs/TdsServer/TdsServer.vbproj" -c Release -o "$BASE/tds" -nologo -v q >"$BASE/tds-build.log" 2>&1 \
    || { cat "$BASE/tds-build.log" >&2; return 1; }
  EVNOBEX_TDS_PORT=$TDS_PORT EVNOBEX_DB_PORT=$DB_PORT nohup dotnet "$BASE/tds/TdsServer.dll" >"$BASE/tds.log" 2>&1 &
  echo $! > "$BASE/tds.pid"
  for _ in $(seq 1 60); do
    # Ours, not another program on the port: it says so in its log once it listens.
    grep -q "listening on 127.0.0.1:$TDS_PORT" "$BASE/tds.log" 2>/dev/null && puerto_abierto "$TDS_PORT" \
      && { echo "tds: up on 127.0.0.1:$TDS_PORT"; return 0; }
    vivo "$BASE/tds.pid" || break
    sleep 0.5
  done
  echo "the TDS server did not start, see $BASE/tds.log" >&2; cat "$BASE/tds.log" >&2; return 1
}

detener() {
  if vivo "$BASE/tds.pid"; then kill "$(cat "$BASE/tds.pid")"; echo "tds: stopped"; fi
  rm -f "$BASE/tds.pid"
  if vivo "$BASE/mariadbd.pid"; then
    local pid; pid=$(cat "$BASE/mariadbd.pid")
    mariadb-admin --no-defaults --socket="$SOCK" -uroot shutdown 2>/dev/null || kill "$pid"
    for _ in $(seq 1 60); do kill -0 "$pid" 2>/dev/null || break; sleep 0.5; done
    echo "mariadb: stopped"
  fi
}

case "${1:-}" in
  start) iniciar_mariadb && cargar_base && iniciar_tds && sembrar_registro ;;
  stop) detener ;;
  status)
    vivo "$BASE/mariadbd.pid" && echo "mariadb: running" || echo "mariadb: stopped"
    vivo "$BASE/tds.pid" && echo "tds: running" || echo "tds: stopped" ;;
  *) echo "usage: $0 start|stop|status" >&2; exit 2 ;;
esac
