#!/usr/bin/env bash
# SQL Server stand-in (not SQL Server): starts the MariaDB it runs on and the stand-in itself (TDS on 127.0.0.1,
# SQL Browser answer for .\SQLEXPRESS), each only when it is not already running.
#   start-services.sh        start (pids, logs and MariaDB's data in $STANDIN_DATA)
#   start-services.sh stop   stop what this script started
# Env: STANDIN_DATA (default ~/.talvovio-standin), STANDIN_PORT (TDS, 14330), STANDIN_BROWSER_PORT (UDP, 1434; 0 = none),
#      STANDIN_MYSQL_PORT (3307).
# Clients using Integrated Security need NTLM_USER_FILE=$STANDIN_DATA/ntlm-user (written here: DOMAIN:user:password).
set -euo pipefail

HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
DATA="${STANDIN_DATA:-$HOME/.talvovio-standin}"
PORT="${STANDIN_PORT:-14330}"
BROWSER_PORT="${STANDIN_BROWSER_PORT:-1434}"
MYSQL_PORT="${STANDIN_MYSQL_PORT:-3307}"
SOCK="$DATA/mysql.sock"
SQL_MODE="STRICT_ALL_TABLES,NO_ENGINE_SUBSTITUTION,ERROR_FOR_DIVISION_BY_ZERO"

mysql_up() { mariadb-admin --no-defaults --socket="$SOCK" -uroot ping >/dev/null 2>&1; }
port_up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

stop_pid() { # pid file
    [ -f "$1" ] || return 0
    local pid; pid="$(cat "$1")"
    if kill "$pid" 2>/dev/null; then
        for _ in $(seq 1 100); do kill -0 "$pid" 2>/dev/null || break; sleep 0.2; done
    fi
    rm -f "$1"
}

if [ "${1:-}" = "stop" ]; then
    stop_pid "$DATA/standin.pid"
    stop_pid "$DATA/mysqld.pid"
    exit 0
fi

mkdir -p "$DATA"

# Debian packages it runs with (installed when missing and we may)
missing=()
command -v mysqld >/dev/null || missing+=(mariadb-server)
command -v mono >/dev/null || missing+=(mono-runtime)
[ -e /usr/lib/x86_64-linux-gnu/gssntlmssp/gssntlmssp.so ] || missing+=(gss-ntlmssp)
if [ ${#missing[@]} -gt 0 ] && [ "$(id -u)" = 0 ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${missing[@]}" >/dev/null
fi

# the NTLM user file for Integrated Security clients (any password: the stand-in does not check it)
[ -f "$DATA/ntlm-user" ] || echo "WORKGROUP:$(id -un):x" > "$DATA/ntlm-user"

# MariaDB
if ! mysql_up; then
    if [ ! -d "$DATA/mysql/mysql" ]; then
        mariadb-install-db --no-defaults --datadir="$DATA/mysql" --user="$(id -un)" \
            --auth-root-authentication-method=normal --skip-test-db --lower-case-table-names=1 \
            > "$DATA/mariadb-install.log" 2>&1
    fi
    nohup mysqld --no-defaults --datadir="$DATA/mysql" --socket="$SOCK" --port="$MYSQL_PORT" --bind-address=127.0.0.1 \
        --pid-file="$DATA/mysqld.pid" --log-error="$DATA/mysqld.log" --user=root \
        --lower-case-table-names=1 --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
        --max-allowed-packet=256M --max-connections=4000 --sql-mode="$SQL_MODE" > /dev/null 2>&1 &
    for _ in $(seq 1 150); do mysql_up && break; sleep 0.2; done
    mysql_up || { echo "MariaDB did not start; see $DATA/mysqld.log" >&2; exit 1; }
fi

# the stand-in
if ! port_up "$PORT"; then
    EXE="$(ls "$HERE"/bin/*/net48/SqlServerStandIn.exe 2>/dev/null | head -n 1 || true)"
    if [ -z "$EXE" ]; then
        dotnet build -nologo -v q "$HERE/SqlServerStandIn.vbproj" >&2
        EXE="$(ls "$HERE"/bin/*/net48/SqlServerStandIn.exe | head -n 1)"
    fi
    STANDIN_DATA="$DATA" nohup mono "$EXE" --port "$PORT" --browser-port "$BROWSER_PORT" \
        --mysql "Server=$SOCK;Protocol=Unix;User ID=root;Password=" > "$DATA/standin.log" 2>&1 &
    echo $! > "$DATA/standin.pid"
    for _ in $(seq 1 150); do port_up "$PORT" && break; sleep 0.2; done
    port_up "$PORT" || { echo "the SQL Server stand-in did not start; see $DATA/standin.log" >&2; exit 1; }
fi
echo "SQL Server stand-in on 127.0.0.1:$PORT (.\\SQLEXPRESS); MariaDB on $SOCK; NTLM_USER_FILE=$DATA/ntlm-user"
