#!/usr/bin/env bash
# Stand-in for the SQL Server of EVNOBEX: starts a real MariaDB (data folder, 127.0.0.1, database
# EVNOBEX, user sa, the scripts of 003_EVNOBEX/db/) and in front of it the TDS server of
# stubs/TdsServer (the SQL Server stand-in on 127.0.0.1:1433), and seeds the current user's Mono
# registry with the server the program reads; where Debian's exim4 is installed, also a real mail
# server on 127.0.0.1 (STARTTLS with a certificate the machine trusts, AUTH PLAIN/LOGIN) that keeps
# what it takes in one mbox file, for frmCorreo. `stop` stops what `start` started.
#
#   bash stubs/database.sh start|stop|status
#
# Environment: EVNOBEX_DB_DIR (data and logs, default /tmp/evnobex-db), EVNOBEX_DB_PORT (3306),
# EVNOBEX_TDS_PORT (1433), EVNOBEX_DB_KEEP=1 (keep the rows of an earlier run), EVNOBEX_SMTP_PORT
# (2525 + EVNOBEX_TDS_PORT - 1433), EVNOBEX_SMTP_USER / EVNOBEX_SMTP_PASSWORD (poa@localhost / Correo.Local.2026);
# messages land in the mbox $EVNOBEX_DB_DIR/smtp/buzon, one copy per recipient (Envelope-to).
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
SMTP_PORT=${EVNOBEX_SMTP_PORT:-$((2525 + TDS_PORT - 1433))}
SMTP="$BASE/smtp"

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
# SQL Server compares a text column with a number as numbers; MariaDB's MIN/MAX shortcut through
# a key's implicit primary-key suffix looks the number up as text instead, so frmProyectos' "max(id_proyecto)
# ... where Modifico=1" missed '001' on the FK_Proyectos_Cat_Usuarios key. Without that suffix it scans.
optimizer_switch=extended_keys=off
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

iniciar_correo() {
  command -v exim4 >/dev/null || { echo "smtp: exim4 is not installed, no mail server"; return 0; }
  if vivo "$SMTP/exim.pid"; then echo "smtp: already running"; return 0; fi
  mkdir -p "$SMTP/spool" "$SMTP/log" && touch "$SMTP/buzon"
  local huella; huella=$(echo "$SMTP" | sha256sum | cut -c1-12)
  if [ ! -f "$SMTP/servidor.crt" ]; then
    # A certificate authority of this machine's own, trusted through the system store (which
    # update-ca-certificates also gives to Mono), and the server's certificate for 127.0.0.1.
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=EVNOBEX SMTP CA $huella $(date +%s)" \
      -keyout "$SMTP/ca.key" -out "$SMTP/ca.crt" >/dev/null 2>&1 &&
    openssl req -newkey rsa:2048 -nodes -subj "/CN=127.0.0.1" -keyout "$SMTP/servidor.key" -out "$SMTP/servidor.csr" >/dev/null 2>&1 &&
    printf 'subjectAltName=IP:127.0.0.1,DNS:localhost\n' > "$SMTP/san.cnf" &&
    openssl x509 -req -in "$SMTP/servidor.csr" -CA "$SMTP/ca.crt" -CAkey "$SMTP/ca.key" -CAcreateserial -days 3650 \
      -extfile "$SMTP/san.cnf" -out "$SMTP/servidor.crt" >/dev/null 2>&1 || { echo "smtp: certificate failed" >&2; return 1; }
    cp "$SMTP/ca.crt" "/usr/local/share/ca-certificates/evnobex-smtp-$huella.crt" &&
      update-ca-certificates >/dev/null 2>&1 || { echo "smtp: the machine does not trust the certificate" >&2; return 1; }
  fi
  local usuario=${EVNOBEX_SMTP_USER:-poa@localhost} clave=${EVNOBEX_SMTP_PASSWORD:-Correo.Local.2026}
  cat > "$SMTP/exim.conf" <<CONF
primary_hostname = localhost
spool_directory = $SMTP/spool
log_file_path = $SMTP/log/%slog
pid_file_path = $SMTP/exim.pid
local_interfaces = 127.0.0.1
daemon_smtp_ports = $SMTP_PORT
host_lookup =
rfc1413_hosts =
tls_advertise_hosts = *
tls_certificate = $SMTP/servidor.crt
tls_privatekey = $SMTP/servidor.key
auth_advertise_hosts = \${if eq{\$tls_in_cipher}{}{}{*}}
acl_smtp_rcpt = acl_rcpt

begin acl
acl_rcpt:
  accept authenticated = *
  deny message = Se requiere autenticacion

begin routers
buzon:
  driver = accept
  transport = buzon

begin transports
buzon:
  driver = appendfile
  file = $SMTP/buzon
  use_lockfile = false
  user = Debian-exim
  envelope_to_add
  return_path_add

begin authenticators
plain:
  driver = plaintext
  public_name = PLAIN
  server_condition = \${if and{{eq{\$auth2}{$usuario}}{eq{\$auth3}{$clave}}}}
  server_set_id = \$auth2
login:
  driver = plaintext
  public_name = LOGIN
  server_prompts = Username:: : Password::
  server_condition = \${if and{{eq{\$auth1}{$usuario}}{eq{\$auth2}{$clave}}}}
  server_set_id = \$auth1
CONF
  chown -R Debian-exim "$SMTP/spool" "$SMTP/log" "$SMTP/buzon"
  chown Debian-exim "$SMTP/servidor.key" && chmod 600 "$SMTP/servidor.key"
  exim4 -C "$SMTP/exim.conf" -bd -q1m || { echo "smtp: exim4 did not start, see $SMTP/log" >&2; return 1; }
  for _ in $(seq 1 20); do puerto_abierto "$SMTP_PORT" && { echo "smtp: up on 127.0.0.1:$SMTP_PORT"; return 0; }; sleep 0.5; done
  echo "smtp: exim4 did not listen, see $SMTP/log" >&2; return 1
}

detener() {
  if vivo "$SMTP/exim.pid"; then kill "$(cat "$SMTP/exim.pid")"; echo "smtp: stopped"; fi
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
  # The mail server serves frmCorreo only: without it the rest still runs.
  start) iniciar_mariadb && cargar_base && iniciar_tds && sembrar_registro && { iniciar_correo || true; } ;;
  stop) detener ;;
  status)
    vivo "$BASE/mariadbd.pid" && echo "mariadb: running" || echo "mariadb: stopped"
    vivo "$BASE/tds.pid" && echo "tds: running" || echo "tds: stopped" ;;
  *) echo "usage: $0 start|stop|status" >&2; exit 2 ;;
esac
