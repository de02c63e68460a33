#!/usr/bin/env bash
# Builds the site, starts PostgreSQL (with the address book's role, database and table) and serves
# src/ with Mono's FastCGI server behind nginx on 127.0.0.1:$PORT (8080), until stopped.
set -euo pipefail
cd "$(dirname "$0")"
PORT="${PORT:-8080}"
FASTCGI_PORT="${FASTCGI_PORT:-9000}"
RUN="$(mktemp -d)"

stop() {
    kill $(jobs -p) 2>/dev/null || true
    wait
    [ -z "${STARTED_POSTGRES:-}" ] || pg_ctlcluster "$PG_VERSION" "$PG_CLUSTER" stop
    rm -rf "$RUN"
}
trap stop EXIT
trap exit INT TERM

dotnet build src/App.vbproj -nologo -v quiet

read -r PG_VERSION PG_CLUSTER PG_STATUS < <(pg_lsclusters -h | awk '{ print $1, $2, $4; exit }')
if [ "$PG_STATUS" != online ]; then
    pg_ctlcluster "$PG_VERSION" "$PG_CLUSTER" start
    STARTED_POSTGRES=1
fi
as_postgres() { runuser -u postgres -- psql -qAt -d postgres -c "$1"; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'addressbook'")" = 1 ] ||
    as_postgres "CREATE ROLE addressbook LOGIN PASSWORD 'addressbook'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'addressbook'")" = 1 ] ||
    as_postgres "CREATE DATABASE addressbook OWNER addressbook"
PGPASSWORD=addressbook PGOPTIONS="-c client_min_messages=warning" psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U addressbook -d addressbook -f src/App_Data/schema.sql

sed -e "s|@RUN@|$RUN|g; s|@PORT@|$PORT|g; s|@FASTCGI_PORT@|$FASTCGI_PORT|g; s|@ROOT@|$PWD/src|g" nginx.conf > "$RUN/nginx.conf"
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:"$FASTCGI_PORT" > "$RUN/fastcgi.log" 2>&1 &
nginx -c "$RUN/nginx.conf" &
echo "Serving http://127.0.0.1:$PORT/addressbook/add.aspx?ContactType=Personal (stop with Ctrl+C)"
wait
