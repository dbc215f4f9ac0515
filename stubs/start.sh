#!/usr/bin/env bash
# talteNia stand-in: starts the local servers the program talks to, all on 127.0.0.1:
#   3306 MariaDB (database DIP_Servey, user app_user / YOUR_PASSWORD)
#   1433 SQL Server TDS stand-in (stubs/SqlServer/bin/Release/net48/SqlServer.exe, if built)
#     21 FTP  (stubs/servers/ftp_server.py), root $RUN_DIR/files
#     81 HTTP (python3 -m http.server), same root
#    587 SMTP (stubs/servers/smtp_server.py), STARTTLS + AUTH, mail saved to $RUN_DIR/mail
# Idempotent: a server is started only if its port is not answering yet. Returns when all are up.
# Runtime data and logs go to $RUN_DIR (default: <repo>/.run). Needs root (ports < 1024, trust).
set -u

HERE="$(cd "$(dirname "$0")" && pwd)"
ROOT="$(cd "$HERE/.." && pwd)"
RUN_DIR="${RUN_DIR:-$ROOT/.run}"
PY="${PYTHON:-/usr/bin/python3}"          # Debian's python3 has pyftpdlib and aiosmtpd
DB_PASS="YOUR_PASSWORD"
SQLSERVER_EXE="$HERE/SqlServer/bin/Release/net48/SqlServer.exe"

mkdir -p "$RUN_DIR/logs" "$RUN_DIR/pids" "$RUN_DIR/files" "$RUN_DIR/mail"
RUN_DIR="$(cd "$RUN_DIR" && pwd)"
LOG="$RUN_DIR/logs"
FAILED=0

port_up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

wait_port() {   # wait_port PORT NAME [seconds] [pidfile]: also gives up if that process exits
  local i pid=""
  [ -n "${4:-}" ] && pid="$(cat "$4" 2>/dev/null)"
  for ((i = 0; i < ${3:-30} * 5; i++)); do
    port_up "$1" && return 0
    if [ -n "$pid" ] && ! kill -0 "$pid" 2>/dev/null; then
      echo "ERROR: $2 exited before listening on 127.0.0.1:$1 (see $LOG)" >&2
      FAILED=1
      return 1
    fi
    sleep 0.2
  done
  echo "ERROR: $2 did not come up on 127.0.0.1:$1 (see $LOG)" >&2
  FAILED=1
  return 1
}

launch() {      # launch NAME CMD... : run in background, detached, pid in $RUN_DIR/pids/NAME.pid
  local name="$1"; shift
  setsid "$@" >>"$LOG/$name.log" 2>&1 </dev/null &
  echo $! >"$RUN_DIR/pids/$name.pid"
}

# ------------------------------------------------------------------ MariaDB :3306
DB_DIR="$RUN_DIR/mariadb"
SOCK="$DB_DIR/mysqld.sock"
if port_up 3306; then
  echo "MariaDB: already answering on 3306"
else
  mkdir -p "$DB_DIR"
  cat >"$DB_DIR/my.cnf" <<EOF
[mariadbd]
user = root
datadir = $DB_DIR/data
socket = $SOCK
pid-file = $RUN_DIR/pids/mariadb.pid
log-error = $LOG/mariadb.log
bind-address = 127.0.0.1
port = 3306
lower_case_table_names = 1
character-set-server = utf8mb4
collation-server = utf8mb4_unicode_ci
skip-name-resolve
[client]
socket = $SOCK
default-character-set = utf8mb4
EOF
  if [ ! -d "$DB_DIR/data/mysql" ]; then
    echo "MariaDB: initialising $DB_DIR/data"
    mariadb-install-db --defaults-file="$DB_DIR/my.cnf" --skip-test-db >>"$LOG/mariadb-install.log" 2>&1 \
      || { echo "ERROR: mariadb-install-db failed (see $LOG/mariadb-install.log)" >&2; exit 1; }
  fi
  echo "MariaDB: starting on 3306"
  setsid mariadbd --defaults-file="$DB_DIR/my.cnf" >>"$LOG/mariadb.log" 2>&1 </dev/null &
  wait_port 3306 MariaDB 60
  M=(mariadb --defaults-file="$DB_DIR/my.cnf" -uroot)
  if [ -z "$("${M[@]}" -N -e "SELECT 1 FROM information_schema.SCHEMATA WHERE SCHEMA_NAME='dip_servey'")" ]; then
    echo "MariaDB: creating DIP_Servey, app_user, schema and seed"
    "${M[@]}" <<EOF || FAILED=1
DROP USER IF EXISTS ''@'localhost';
CREATE DATABASE DIP_Servey CHARACTER SET utf8mb4 COLLATE utf8mb4_unicode_ci;
CREATE USER IF NOT EXISTS 'app_user'@'%' IDENTIFIED BY '$DB_PASS';
CREATE USER IF NOT EXISTS 'app_user'@'localhost' IDENTIFIED BY '$DB_PASS';
GRANT ALL PRIVILEGES ON DIP_Servey.* TO 'app_user'@'%';
GRANT ALL PRIVILEGES ON DIP_Servey.* TO 'app_user'@'localhost';
GRANT ALL PRIVILEGES ON DIP_Servey_Tests.* TO 'app_user'@'%';
GRANT ALL PRIVILEGES ON DIP_Servey_Tests.* TO 'app_user'@'localhost';
FLUSH PRIVILEGES;
EOF
    "${M[@]}" DIP_Servey <"$ROOT/src/Database/schema.sql" && \
    "${M[@]}" DIP_Servey <"$ROOT/src/Database/seed.sql" || {
      echo "ERROR: loading schema/seed failed" >&2; FAILED=1; }
  fi
fi

# ------------------------------------------------------------------ SQL Server stand-in :1433
if port_up 1433; then
  echo "SqlServer stand-in: already answering on 1433"
elif [ -f "$SQLSERVER_EXE" ]; then
  echo "SqlServer stand-in: starting on 1433"
  (cd "$ROOT" && launch sqlserver mono "$SQLSERVER_EXE")
  wait_port 1433 "SqlServer stand-in" 60 "$RUN_DIR/pids/sqlserver.pid"
else
  echo "WARNING: $SQLSERVER_EXE not built yet; nothing on 1433" >&2
fi

# ------------------------------------------------------------------ FTP :21 (creates Stock_Filename/1.pdf, fileupdate/UpdateDipVersion.exe)
if port_up 21; then
  echo "FTP: already answering on 21"
else
  echo "FTP: starting on 21"
  launch ftp "$PY" "$HERE/servers/ftp_server.py" "$RUN_DIR/files"
  wait_port 21 FTP 30 "$RUN_DIR/pids/ftp.pid"
fi

# ------------------------------------------------------------------ HTTP :81
if port_up 81; then
  echo "HTTP: already answering on 81"
else
  echo "HTTP: starting on 81"
  launch http "$PY" -m http.server 81 --bind 127.0.0.1 --directory "$RUN_DIR/files"
  wait_port 81 HTTP 30 "$RUN_DIR/pids/http.pid"
fi

# ------------------------------------------------------------------ SMTP :587
TLS="$RUN_DIR/tls"
if port_up 587; then
  echo "SMTP: already answering on 587"
else
  mkdir -p "$TLS"
  if [ ! -s "$TLS/server.crt" ]; then
    echo "SMTP: making a local CA and a certificate for 127.0.0.1/localhost in $TLS"
    (
      set -e
      cd "$TLS"
      [ -s ca.crt ] || openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -keyout ca.key -out ca.crt \
        -subj "/CN=talteNia local test CA" \
        -addext "basicConstraints=critical,CA:TRUE" -addext "keyUsage=critical,keyCertSign,cRLSign"
      openssl req -newkey rsa:2048 -nodes -keyout server.key -out server.csr -subj "/CN=localhost"
      # DNS:127.0.0.1 too: Mono's SslStream matches an IP target host against DNS names only
      printf '%s\n' "basicConstraints=CA:FALSE" "keyUsage=critical,digitalSignature,keyEncipherment" \
        "extendedKeyUsage=serverAuth" "subjectAltName=IP:127.0.0.1,DNS:localhost,DNS:127.0.0.1" >server.ext
      openssl x509 -req -in server.csr -CA ca.crt -CAkey ca.key -CAcreateserial -days 825 \
        -sha256 -extfile server.ext -out server.crt
    ) >>"$LOG/tls.log" 2>&1 || { echo "ERROR: openssl failed (see $LOG/tls.log)" >&2; exit 1; }
  fi
  # trust the CA machine-wide and in Mono's store (only when it is not there yet)
  SYS_CA=/usr/local/share/ca-certificates/talteNia-local-ca.crt
  if ! cmp -s "$TLS/ca.crt" "$SYS_CA"; then
    echo "SMTP: adding the local CA to the system and Mono trust stores"
    cp "$TLS/ca.crt" "$SYS_CA"
    update-ca-certificates >>"$LOG/tls.log" 2>&1
    cert-sync /etc/ssl/certs/ca-certificates.crt >>"$LOG/tls.log" 2>&1 \
      || echo "WARNING: cert-sync failed (see $LOG/tls.log)" >&2
  fi
  echo "SMTP: starting on 587"
  launch smtp "$PY" "$HERE/servers/smtp_server.py" "$TLS/server.crt" "$TLS/server.key" "$RUN_DIR/mail"
  wait_port 587 SMTP 30 "$RUN_DIR/pids/smtp.pid"
fi

if [ "$FAILED" != 0 ]; then
  echo "Some servers failed to start; logs in $LOG" >&2
  exit 1
fi
cat <<EOF
All up on 127.0.0.1 (run dir $RUN_DIR):
  MariaDB   3306   DIP_Servey  app_user / $DB_PASS   (socket $SOCK)
  SqlServer 1433   $( [ -f "$SQLSERVER_EXE" ] && echo "stand-in" || echo "NOT STARTED (not built)")
  FTP         21   root $RUN_DIR/files   passive 60000-60019
  HTTP        81   http://127.0.0.1:81/Stock_Filename/1.pdf
  SMTP       587   STARTTLS + AUTH, CA $TLS/ca.crt, mail in $RUN_DIR/mail
EOF
exit 0
