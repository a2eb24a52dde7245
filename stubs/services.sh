#!/usr/bin/env bash
# Starts and stops the local services RenleTor talks to (all on 127.0.0.1), each under <repo>/run.
#   stubs/services.sh start [name...]   start every service, or the named ones (idempotent)
#   stubs/services.sh stop [name...]    stop them
#   stubs/services.sh build             rebuild the stand-ins into run/bin (start builds a missing or stale one)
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
    if ! mdb -e "select 1" >/dev/null 2>&1; then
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
    fi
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
    NCM VARCHAR(10), Ex VARCHAR(3), Tipo VARCHAR(1),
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
    # (re)built when missing or older than its sources
    if [ ! -f "$SQL_EXE" ] || [ -n "$(find "$REPO/stubs/SqlServer" -newer "$SQL_EXE" -name '*.vb*' 2>/dev/null)" ]; then
        sqlserver_stop
        sqlserver_build
    fi
    if ! port_open $SQL_PORT; then
        nohup mono "$SQL_EXE" --port $SQL_PORT --password "$SQL_PASSWORD" --socket "$MDB_SOCK" \
            --dump-dir "$RUN" >"$RUN/sqlserver.log" 2>&1 &
        echo $! >"$RUN/sqlserver.pid"
        for _ in $(seq 1 60); do port_open $SQL_PORT && break; sleep 0.5; done
        port_open $SQL_PORT || { cat "$RUN/sqlserver.log"; return 1; }
    fi
    # The program's database, created from the T-SQL schema through the stand-in's translation, with the
    # back-office's data right after it (stubs/BackOffice: the system that shares this database in SQL
    # Server mode). The stand-in creates the database for each script it runs, so both go in as one
    # script: a failure leaves no database, and the next start tries again.
    if ! mdb -e "use $SQL_DATABASE" >/dev/null 2>&1; then
        { cat "$REPO/002_RenleTor/src/Schema.sql"; printf '\nGO\n'; cat "$REPO/stubs/BackOffice/BackOffice.sql"; } \
            >"$RUN/$SQL_DATABASE-novo.sql"
        mono "$SQL_EXE" --socket "$MDB_SOCK" --create-database "$SQL_DATABASE" --run-script "$RUN/$SQL_DATABASE-novo.sql"
        rm -f "$RUN/$SQL_DATABASE-novo.sql"
    fi
}

sqlserver_stop() {
    if [ -f "$RUN/sqlserver.pid" ]; then
        kill "$(cat "$RUN/sqlserver.pid")" 2>/dev/null || true
        rm -f "$RUN/sqlserver.pid"
        for _ in $(seq 1 20); do port_open $SQL_PORT || break; sleep 0.25; done
    fi
}

# ---- Notice/banner server stand-in (stubs/Avisos) on 18080: blank banners for MDI.Avisos ----
AVISOS_PORT=18080
avisos_start() {
    port_open $AVISOS_PORT && return 0
    nohup python3 -m http.server $AVISOS_PORT --bind 127.0.0.1 --directory "$REPO/stubs/Avisos/www" \
        >"$RUN/avisos.log" 2>&1 &
    echo $! >"$RUN/avisos.pid"
    for _ in $(seq 1 20); do port_open $AVISOS_PORT && break; sleep 0.25; done
}
avisos_stop() {
    if [ -f "$RUN/avisos.pid" ]; then kill "$(cat "$RUN/avisos.pid")" 2>/dev/null || true; rm -f "$RUN/avisos.pid"; fi
}

# ---- SEFAZ web services + CEP look-ups stand-in (stubs/WebServices) on 18085, and the test certificate ----
SEFAZ_BIN="$RUN/bin/WebServices"
SEFAZ_PORT=18085
CERT_DIR="$RUN/certificado"
CERT_PASSWORD='RenleTor#Cert'
sefaz_build() {
    dotnet build "$REPO/stubs/WebServices/WebServices.vbproj" -nologo -v q -o "$SEFAZ_BIN" \
        --artifacts-path "$RUN/artifacts/WebServices" >"$RUN/sefaz-build.log" 2>&1 \
        || { cat "$RUN/sefaz-build.log"; return 1; }
}
# A self-signed test certificate made once (never committed), put with its key into Mono's
# CurrentUser My store; its serial goes to run/certificado/serial.txt and to ConfigNfe.SerialName.
chave_completa() {
    python3 - "$1" <<'PY'
import re, subprocess, sys
t = subprocess.run(["openssl", "rsa", "-in", sys.argv[1], "-noout", "-text"], capture_output=True, text=True).stdout
campos = dict(re.findall(r"^(\w+):\s*\n((?:\s+[0-9a-f:]+\n)+)", t, re.M))
def tamanho(nome): return len(bytes.fromhex(re.sub(r"[^0-9a-f]", "", campos[nome])).lstrip(b"\0"))
completa = tamanho("privateExponent") == 256 and all(tamanho(n) == 128 for n in ("prime1", "prime2", "exponent1", "exponent2", "coefficient"))
sys.exit(0 if completa else 1)
PY
}
certificado_criar() {
    if [ ! -f "$CERT_DIR/certificado.pfx" ]; then
        mkdir -p "$CERT_DIR"
        # Mono's key store drops a key whose private numbers are shorter than their full length: draw again.
        until openssl genrsa -out "$CERT_DIR/chave.pem" 2048 2>/dev/null && chave_completa "$CERT_DIR/chave.pem"; do :; done
        openssl req -x509 -new -key "$CERT_DIR/chave.pem" -nodes -days 730 -out "$CERT_DIR/certificado.pem" \
            -subj "/C=BR/O=ICP-Brasil/OU=Certificado de teste/CN=EMPRESA TESTE LTDA:11222333000181" 2>/dev/null
        openssl x509 -in "$CERT_DIR/certificado.pem" -outform DER -out "$CERT_DIR/certificado.cer"
        # Mono reads only the older PKCS#12 ciphers.
        openssl pkcs12 -export -inkey "$CERT_DIR/chave.pem" -in "$CERT_DIR/certificado.pem" -out "$CERT_DIR/certificado.pfx" \
            -passout "pass:$CERT_PASSWORD" -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1
    fi
    # One test certificate in the store: those made for other working folders are taken out.
    local f
    for f in "$HOME"/.config/.mono/certs/My/*.cer; do
        [ -f "$f" ] || continue
        if openssl x509 -inform DER -in "$f" -noout -subject 2>/dev/null | grep -q "Certificado de teste" \
            && ! cmp -s "$f" "$CERT_DIR/certificado.cer"; then rm -f "$f"; fi
    done
    certmgr -add -c My "$CERT_DIR/certificado.cer" >/dev/null
    certmgr -importKey -c -p "$CERT_PASSWORD" My "$CERT_DIR/certificado.pfx" >/dev/null
    openssl x509 -in "$CERT_DIR/certificado.pem" -noout -serial | cut -d= -f2 >"$CERT_DIR/serial.txt"
    echo "test certificate serial (ConfigNfe.SerialName): $(cat "$CERT_DIR/serial.txt")"
}
# The certificate's serial (every ConfigNfe row) and the back-office's placeholder logo (issuer 1, when it
# has none) go to ConfigNfe.SerialName and ConfigNfe.LogoTipo. Those columns exist once the first login
# has brought the schema up to date (clsBanco.GerenciaTabelas); before that login a background job polls
# for them (every 0.2 s, at most 30 minutes), writes both as soon as the migration has added them, and ends.
EMITENTE_PID="$RUN/emitente.pid"
emitente_colunas() { mdb -e "select SerialName, LogoTipo from $SQL_DATABASE.ConfigNfe limit 0" >/dev/null 2>&1; }
emitente_gravar() {
    mdb "$SQL_DATABASE" -e "UPDATE ConfigNfe SET SerialName = '$(cat "$CERT_DIR/serial.txt")';
        UPDATE ConfigNfe SET LogoTipo = 0x$(od -An -v -tx1 "$REPO/stubs/BackOffice/logo.png" | tr -d ' \n')
        WHERE Codigo = 1 AND LogoTipo IS NULL"
}
emitente_certificado() {
    emitente_parar
    if emitente_colunas; then emitente_gravar; return; fi
    # Probes that fail are conditions (no set -e exit); the job's output goes to a log, not the caller's.
    (
        fim=$((SECONDS + 1800))
        while [ $SECONDS -lt $fim ]; do
            if emitente_colunas; then
                emitente_gravar && echo "$(date '+%F %T') ConfigNfe.SerialName and LogoTipo written"
                break
            fi
            sleep 0.2
        done
        rm -f "$EMITENTE_PID"
    ) >>"$RUN/emitente.log" 2>&1 </dev/null &
    echo $! >"$EMITENTE_PID"
}
emitente_parar() {
    if [ -f "$EMITENTE_PID" ]; then kill "$(cat "$EMITENTE_PID")" 2>/dev/null || true; rm -f "$EMITENTE_PID"; fi
}
sefaz_start() {
    [ -f "$SEFAZ_BIN/WebServices.exe" ] || sefaz_build
    certificado_criar
    emitente_certificado
    if mdb -e "select CaminhoPastaNotaNfe from $SQL_DATABASE.Config limit 0" >/dev/null 2>&1; then
        # Mono resolves backslash paths only when they are absolute: the seed's relative folders are
        # made absolute under the working folder.
        for coluna in CaminhoPastaNfe CaminhoPastaNotaNfe CaminhoPastaXML CaminhoPastaPDF; do
            mdb "$SQL_DATABASE" -e "UPDATE Config SET $coluna = CONCAT('${RENLETOR_WORKDIR:-$RUN}/', $coluna)
                WHERE $coluna <> '' AND $coluna NOT LIKE '/%' AND $coluna NOT LIKE '%:%'" 2>/dev/null || true
        done
        # WebServices.xml / WebServices_3.10.xml into each configured PastaWebServices (the sibling of Remessas).
        (mdb "$SQL_DATABASE" -N -e "SELECT DISTINCT CaminhoPastaNotaNfe FROM Config WHERE CaminhoPastaNotaNfe <> ''" 2>/dev/null || true) |
            while IFS= read -r pasta; do
                case "$pasta" in *:*) continue ;; esac
                destino="$(printf '%s' "$pasta" | tr '\\' '/' | sed 's/Remessas/WebServices/')"
                case "$destino" in /*) ;; *) destino="${RENLETOR_WORKDIR:-$RUN}/$destino" ;; esac
                mkdir -p "$destino" && cp "$REPO/002_RenleTor/src/WebServices.xml" "$REPO/002_RenleTor/src/WebServices_3.10.xml" "$destino/"
            done
    fi
    port_open $SEFAZ_PORT && return 0
    nohup mono "$SEFAZ_BIN/WebServices.exe" $SEFAZ_PORT "$REPO/stubs/WebServices/ceps.csv" "$RUN/sefaz-estado.txt" \
        >"$RUN/sefaz.log" 2>&1 &
    echo $! >"$RUN/sefaz.pid"
    for _ in $(seq 1 40); do port_open $SEFAZ_PORT && break; sleep 0.25; done
    port_open $SEFAZ_PORT || { cat "$RUN/sefaz.log"; return 1; }
}
sefaz_stop() {
    emitente_parar
    if [ -f "$RUN/sefaz.pid" ]; then kill "$(cat "$RUN/sefaz.pid")" 2>/dev/null || true; rm -f "$RUN/sefaz.pid"; fi
}

# ---- E-mail sink (clsFuncoes.enviaMensagemEmail) on 2525: prints each message to run/smtp.log ----
SMTP_PORT=2525
smtp_start() {
    port_open $SMTP_PORT && return 0
    nohup python3 -W ignore -u -m smtpd -n -c DebuggingServer 127.0.0.1:$SMTP_PORT >>"$RUN/smtp.log" 2>&1 &
    echo $! >"$RUN/smtp.pid"
    for _ in $(seq 1 20); do port_open $SMTP_PORT && break; sleep 0.25; done
}
smtp_stop() {
    if [ -f "$RUN/smtp.pid" ]; then kill "$(cat "$RUN/smtp.pid")" 2>/dev/null || true; rm -f "$RUN/smtp.pid"; fi
}

# Services in start order (stopped in reverse).
SERVICES=(mariadb sqlserver avisos sefaz smtp)
[ $# -gt 1 ] && SERVICES=("${@:2}")

case "${1:-}" in
    start) for s in "${SERVICES[@]}"; do "${s}_start"; done; echo "services started" ;;
    stop) for ((i=${#SERVICES[@]}-1; i>=0; i--)); do "${SERVICES[$i]}_stop"; done; echo "services stopped" ;;
    build) sqlserver_build; sefaz_build ;;
    *) echo "usage: $0 start|stop|build" >&2; exit 2 ;;
esac
