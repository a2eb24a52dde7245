#!/usr/bin/env bash
# Starts and stops the local services RenleTor talks to (all on 127.0.0.1), each under <repo>/run.
#   stubs/services.sh start [name...]   start every service, or the named ones (idempotent)
#   stubs/services.sh stop [name...]    stop them
#   stubs/services.sh build   build the SQL Server stand-in into run/bin/SqlServer
# One function per service: <name>_start / <name>_stop, listed in SERVICES.
set -euo pipefail

REPO="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
RUN="$REPO/run"
mkdir -p "$RUN"

# ---- MariaDB: data folder run/mariadb/data, socket run/mariadb/mysqld.sock, port 3306 ----
MDB_DIR="$RUN/mariadb"
MDB_SOCK="$MDB_DIR/mysqld.sock"
MDB_PORT=3306
mdb() { mariadb --socket="$MDB_SOCK" -uroot "$@"; }

mariadb_start() {
    if mdb -e "select 1" >/dev/null 2>&1; then return 0; fi
    mkdir -p "$MDB_DIR"
    if [ ! -d "$MDB_DIR/data/mysql" ]; then
        mariadb-install-db --user=root --datadir="$MDB_DIR/data" --auth-root-authentication-method=normal \
            --lower-case-table-names=1 >"$MDB_DIR/install.log" 2>&1
    fi
    # lower_case_table_names=1: table names are case-insensitive, as in SQL Server.
    nohup mariadbd --no-defaults --user=root --datadir="$MDB_DIR/data" --socket="$MDB_SOCK" \
        --port=$MDB_PORT --bind-address=127.0.0.1 --pid-file="$MDB_DIR/mariadbd.pid" \
        --lower-case-table-names=1 --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
        --skip-name-resolve --log-error="$MDB_DIR/mariadbd.log" >/dev/null 2>&1 &
    for _ in $(seq 1 60); do
        mdb -e "select 1" >/dev/null 2>&1 && break
        sleep 0.5
    done
    mdb -e "select 1" >/dev/null
    # The vendor's MySQL database (clsFuncoes *MySQL functions), pointed here by My.Settings.StringMySQL.
    mdb <<'SQL'
CREATE DATABASE IF NOT EXISTS renletor_mysql;
CREATE USER IF NOT EXISTS 'app_user'@'127.0.0.1' IDENTIFIED BY 'YOUR_PASSWORD';
CREATE USER IF NOT EXISTS 'app_user'@'localhost' IDENTIFIED BY 'YOUR_PASSWORD';
GRANT ALL ON renletor_mysql.* TO 'app_user'@'127.0.0.1';
GRANT ALL ON renletor_mysql.* TO 'app_user'@'localhost';
CREATE TABLE IF NOT EXISTS renletor_mysql.Cidade (Codigo INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Nome VARCHAR(50), UF VARCHAR(2), CodIBGE VARCHAR(7));
CREATE TABLE IF NOT EXISTS renletor_mysql.TabelaIBPT (Codigo INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    NCM VARCHAR(10), Ex VARCHAR(3), Tipo VARCHAR(1), Descricao VARCHAR(255),
    AliqNac DECIMAL(15,3), AliqImp DECIMAL(15,3));
CREATE DATABASE IF NOT EXISTS master;
SQL
}

mariadb_stop() {
    if [ -f "$MDB_DIR/mariadbd.pid" ]; then
        kill "$(cat "$MDB_DIR/mariadbd.pid")" 2>/dev/null || true
        for _ in $(seq 1 60); do [ -f "$MDB_DIR/mariadbd.pid" ] || break; sleep 0.5; done
    fi
}

# ---- SQL Server stand-in (stubs/SqlServer) on 1433, over the MariaDB above ----
SQL_BIN="$RUN/bin/SqlServer"
SQL_EXE="$SQL_BIN/SqlServer.exe"
SQL_PORT=1433
SQL_PASSWORD='SqlSa#2026'
SQL_DATABASE=RenleTor
export MONO_IOMAP=all LANG=pt_BR.UTF-8

sqlserver_build() {
    dotnet build "$REPO/stubs/SqlServer/SqlServer.vbproj" -nologo -v q -o "$SQL_BIN" \
        --artifacts-path "$RUN/artifacts/SqlServer" >"$RUN/sqlserver-build.log" 2>&1 \
        || { cat "$RUN/sqlserver-build.log"; return 1; }
}

port_open() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

sqlserver_start() {
    [ -f "$SQL_EXE" ] || sqlserver_build
    if ! port_open $SQL_PORT; then
        nohup mono "$SQL_EXE" --port $SQL_PORT --password "$SQL_PASSWORD" --socket "$MDB_SOCK" \
            --dump-dir "$RUN" >"$RUN/sqlserver.log" 2>&1 &
        echo $! >"$RUN/sqlserver.pid"
        for _ in $(seq 1 60); do port_open $SQL_PORT && break; sleep 0.5; done
        port_open $SQL_PORT || { cat "$RUN/sqlserver.log"; return 1; }
    fi
    # The program's database, created from the T-SQL schema through the stand-in's translation.
    if ! mdb -e "use $SQL_DATABASE" >/dev/null 2>&1; then
        mono "$SQL_EXE" --socket "$MDB_SOCK" --create-database "$SQL_DATABASE" \
            --run-script "$REPO/002_RenleTor/src/Schema.sql"
    fi
}

sqlserver_stop() {
    if [ -f "$RUN/sqlserver.pid" ]; then
        kill "$(cat "$RUN/sqlserver.pid")" 2>/dev/null || true
        rm -f "$RUN/sqlserver.pid"
    fi
}

# Services in start order (stopped in reverse).
SERVICES=(mariadb sqlserver)
[ $# -gt 1 ] && SERVICES=("${@:2}")

case "${1:-}" in
    start) for s in "${SERVICES[@]}"; do "${s}_start"; done; echo "services started" ;;
    stop) for ((i=${#SERVICES[@]}-1; i>=0; i--)); do "${SERVICES[$i]}_stop"; done; echo "services stopped" ;;
    build) sqlserver_build ;;
    *) echo "usage: $0 start|stop|build" >&2; exit 2 ;;
esac
