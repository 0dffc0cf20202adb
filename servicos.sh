# Sourced by ./start and tests/run: starts what the program needs on this machine (a display,
# PostgreSQL with the SQL login and the databases, the SQL Server stand-in, CUPS with a PDF
# printer). RECRIA=1 recreates the databases from db/.
set -eu
cd "$(dirname "${BASH_SOURCE[0]}")"
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:97
    pgrep -f "Xvfb $DISPLAY" >/dev/null || { Xvfb $DISPLAY -screen 0 1280x1024x24 >/dev/null 2>&1 & sleep 1; }
fi

pgrep -x cupsd >/dev/null || cupsd
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpstat -d | grep -q ": " || lpoptions -d PDF >/dev/null

pg_ctlcluster "$(pg_lsclusters -h | awk 'NR==1 {print $1}')" main start 2>/dev/null || true
sql() { runuser -u postgres -- psql -qAtX -v ON_ERROR_STOP=1 "$@"; }
until sql -c "select 1" >/dev/null 2>&1; do sleep 1; done
sql -c "select 1 from pg_roles where rolname = 'lorravia'" | grep -q 1 ||
    sql -c "create role lorravia login password 'lorravia'" -c "alter role lorravia set search_path = dbo, public" -c "alter role lorravia set datestyle = 'ISO, MDY'"
cria_base() {
    local base=$1
    shift
    [ "${RECRIA:-}" != 1 ] || sql -c "drop database if exists \"$base\" with (force)"
    sql -c "select 1 from pg_database where datname = '$base'" | grep -q 1 && return
    sql -c "create database \"$base\" owner lorravia"
    sql -d "$base" -f stubs/SqlServer/base.sql >/dev/null
    for f in "$@"; do
        PGPASSWORD=lorravia psql -qAtX -v ON_ERROR_STOP=1 -h localhost -U lorravia -d "$base" -f "$f" >/dev/null
    done
}
cria_base FabrikamSistema db/sistema.sql
cria_base LORRAVIA stubs/SAPbobsCOM/erp.sql db/empresa.sql

dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q >/dev/null
pkill -f SqlServer.dll || true
nohup dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 1433 localhost >/tmp/lorravia-sqlserver.log 2>&1 &
until (exec 3<>/dev/tcp/localhost/1433) 2>/dev/null; do sleep 0.2; done
