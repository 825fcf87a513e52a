#!/usr/bin/env bash
# Starts or stops what the programs and tests need on this machine, all on loopback:
#   MariaDB (data in .data/mariadb, port $MARIADB_PORT, default 3306) with the schema
#   003_BRAMEVIO/Database/MC2_SUPPLYWATCH.sql, and the SQL Server stand-in stubs/SqlServer
#   (port $SQL_PORT, default 1433), and an SMTP server for the mail exporter (Debian's python3-aiosmtpd,
#   port $SMTP_PORT, default 2525) that stores every mail it receives in the Maildir .data/mail.
#   scripts/services.sh start          start what is not running; load the schema if it is not loaded
#   scripts/services.sh start --fresh  the same, load the schema again (drops the data), restart the stand-in
#   scripts/services.sh stop
set -uo pipefail
cd "$(dirname "$0")/.."
root=$(pwd)
data="$root/.data"
MARIADB_PORT=${MARIADB_PORT:-3306}
SQL_PORT=${SQL_PORT:-1433}
SMTP_PORT=${SMTP_PORT:-2525}
sock="$data/mariadb.sock"
schema="$root/003_BRAMEVIO/Database/MC2_SUPPLYWATCH.sql"
standin="$root/stubs/SqlServer/bin/Debug/net48/SqlServer.exe"
sql() { mariadb --protocol=socket --socket="$sock" -u root "$@"; }

port_open() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
wait_port() { for _ in $(seq 1 150); do port_open "$1" && return 0; sleep 0.2; done; echo "port $1 did not open" >&2; return 1; }
stop_pid() {
    if [ -f "$1" ]; then
        local pid; pid=$(cat "$1"); kill "$pid" 2>/dev/null
        for _ in $(seq 1 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
    fi
    rm -f "$1"
}

start_mariadb() {
    mkdir -p "$data"
    if [ -S "$sock" ] && sql -e "SELECT 1" >/dev/null 2>&1; then return 0; fi
    if [ ! -d "$data/mariadb/mysql" ]; then
        mariadb-install-db --no-defaults --user="$(id -un)" --datadir="$data/mariadb" \
            --auth-root-authentication-method=normal >"$data/mariadb-install.log" 2>&1 || { cat "$data/mariadb-install.log"; return 1; }
    fi
    mariadbd --no-defaults --user="$(id -un)" --datadir="$data/mariadb" --socket="$sock" \
        --port="$MARIADB_PORT" --bind-address=127.0.0.1 --pid-file="$data/mariadb.pid" \
        --skip-name-resolve --lower-case-table-names=0 >"$data/mariadb.log" 2>&1 &
    wait_port "$MARIADB_PORT" || { cat "$data/mariadb.log"; return 1; }
    sql -e "CREATE USER IF NOT EXISTS 'sa'@'127.0.0.1' IDENTIFIED BY 'standin'; GRANT ALL ON *.* TO 'sa'@'127.0.0.1';"
}

load_schema() {
    if [ "$1" = yes ] || ! sql -e "USE MC2_SUPPLYWATCH" >/dev/null 2>&1; then
        sql < "$schema" || { echo "loading $schema failed" >&2; return 1; }
    fi
}

start_standin() {
    port_open "$SQL_PORT" && return 0
    [ -f "$standin" ] || { echo "$standin is not built" >&2; return 1; }
    MARIADB_PORT=$MARIADB_PORT SQL_PORT=$SQL_PORT nohup mono "$standin" >"$data/sqlserver.log" 2>&1 &
    echo $! >"$data/sqlserver.pid"
    wait_port "$SQL_PORT" || { cat "$data/sqlserver.log"; return 1; }
}

start_smtp() {
    port_open "$SMTP_PORT" && return 0
    # aiosmtpd makes the Maildir (new/, cur/, tmp/) itself when the folder does not exist yet
    nohup /usr/bin/python3 -m aiosmtpd -n -l "127.0.0.1:$SMTP_PORT" -c aiosmtpd.handlers.Mailbox "$data/mail" \
        >"$data/smtp.log" 2>&1 &
    echo $! >"$data/smtp.pid"
    wait_port "$SMTP_PORT" || { cat "$data/smtp.log"; return 1; }
}

case "${1:-start}" in
  start)
    fresh=no; [ "${2:-}" = "--fresh" ] && fresh=yes
    [ $fresh = yes ] && stop_pid "$data/sqlserver.pid"   # a fresh start also runs the stand-in as last built
    start_mariadb && load_schema $fresh && start_standin && start_smtp ;;
  stop)
    stop_pid "$data/sqlserver.pid"
    stop_pid "$data/smtp.pid"
    stop_pid "$data/mariadb.pid" ;;
  *) echo "usage: $0 start [--fresh] | stop"; exit 2 ;;
esac
