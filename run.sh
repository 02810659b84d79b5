#!/usr/bin/env bash
# The project's commands: ./run.sh install | start | stop | test
set -euo pipefail
cd "$(dirname "$0")"

SITE_PORT=8093
FASTCGI_PORT=9093

install() {
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q postgresql mono-runtime libmono-system-web4.0-cil \
        libmono-system-web-extensions4.0-cil mono-mcs mono-fastcgi-server4 nginx-light
}

# PostgreSQL running, with the billing role and database; db/schema.sql is loaded where its tables are missing.
database() {
    service postgresql start
    runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'EOF'
SELECT 'CREATE ROLE billing LOGIN PASSWORD ''billing''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'billing') \gexec
SELECT 'CREATE DATABASE billing OWNER billing' WHERE NOT EXISTS (SELECT FROM pg_database WHERE datname = 'billing') \gexec
EOF
    export PGPASSWORD=billing
    if [ "$(psql -h 127.0.0.1 -U billing -d billing -tAc "SELECT to_regclass('pharmacy_param') IS NULL")" = t ]; then
        psql -h 127.0.0.1 -U billing -d billing -q -v ON_ERROR_STOP=1 -c 'SET client_min_messages = warning' -f db/schema.sql
    fi
}

start() {
    stop
    dotnet build src/App.vbproj
    database
    mkdir -p .run
    nginx -p "$PWD" -c "$PWD/site/nginx.conf"
    setsid fastcgi-mono-server4 /applications=/:"$PWD/src/Pages" /socket=tcp:127.0.0.1:$FASTCGI_PORT \
        > .run/fastcgi.log 2>&1 < /dev/null &
    echo $! > .run/fastcgi.pid
    for _ in $(seq 60); do
        curl -sf -o /dev/null "http://127.0.0.1:$SITE_PORT/Pharmacy/PharmacyParameter.aspx" && break
        sleep 1
    done
    echo "The page: http://127.0.0.1:$SITE_PORT/Pharmacy/PharmacyParameter.aspx"
}

stop() {
    [ -f .run/nginx.pid ] && { nginx -p "$PWD" -c "$PWD/site/nginx.conf" -s quit || rm -f .run/nginx.pid; }
    local group
    group=$(cat .run/fastcgi.pid 2>/dev/null || true)
    [ -n "$group" ] && kill -- -"$group" 2>/dev/null || true
    rm -f .run/fastcgi.pid
    # Until both have exited and freed their ports.
    for _ in $(seq 50); do
        [ ! -f .run/nginx.pid ] && { [ -z "$group" ] || ! kill -0 -- -"$group" 2>/dev/null; } && break
        sleep 0.2
    done
}

test() {
    start
    trap stop EXIT
    dotnet test tests/App.Tests.vbproj
}

"${1:?usage: ./run.sh install | start | stop | test}"
