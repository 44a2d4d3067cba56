#!/usr/bin/env bash
# Starts the Preferences site: installs what is missing, builds, starts PostgreSQL (loading
# src/schema.sql into an empty database), fastcgi-mono-server4 and nginx, then prints the URL.
# Run again, it starts what is not running and leaves the rest.
# Settings: SITE_PORT (8080), FCGI_PORT (9000), RUN_DIR (/tmp/prefs-site), DB_NAME/DB_USER/
# DB_PASSWORD (prefs; the connection string in web/Web.config must match).
set -euo pipefail
REPO=$(cd "$(dirname "$0")" && pwd)
SITE_PORT=${SITE_PORT:-8080}
FCGI_PORT=${FCGI_PORT:-9000}
RUN_DIR=${RUN_DIR:-/tmp/prefs-site}
DB_NAME=${DB_NAME:-prefs}
DB_USER=${DB_USER:-prefs}
DB_PASSWORD=${DB_PASSWORD:-prefs}
WEB_ROOT="$REPO/web"
export MONO_IOMAP=all
mkdir -p "$RUN_DIR"
# What this run starts is listed here, so that test.sh stops only that.
: > "$RUN_DIR/started"

alive() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }

install() {
    local missing=()
    command -v mono >/dev/null || missing+=(mono-complete)
    command -v fastcgi-mono-server4 >/dev/null || missing+=(mono-fastcgi-server4)
    command -v nginx >/dev/null || missing+=(nginx-light)
    command -v pg_ctlcluster >/dev/null || missing+=(postgresql)
    command -v npm >/dev/null || missing+=(npm)
    if [ ${#missing[@]} -gt 0 ]; then
        apt-get update -q
        DEBIAN_FRONTEND=noninteractive apt-get install -y -q "${missing[@]}"
    fi
    [ -d "$REPO/node_modules/jquery" ] || (cd "$REPO" && npm ci --no-audit --no-fund)
}

build() {
    dotnet build "$REPO/src/App.vbproj" -c Release -nologo -v quiet
    mkdir -p "$WEB_ROOT/App_JScript"
    cp "$REPO/node_modules/jquery/dist/jquery.min.js" "$WEB_ROOT/App_JScript/jquery-1.12.4.min.js"
}

database() {
    local cluster
    cluster=$(pg_lsclusters -h | head -n 1)
    if [ -z "$cluster" ]; then
        pg_createcluster 15 main
        cluster=$(pg_lsclusters -h | head -n 1)
    fi
    set -- $cluster
    if [ "$4" != online ]; then
        pg_ctlcluster "$1" "$2" start
        echo postgresql "$1" "$2" >> "$RUN_DIR/started"
    fi
    local psql=(runuser -u postgres -- psql -q -v ON_ERROR_STOP=1)
    if [ -z "$("${psql[@]}" -tAc "SELECT 1 FROM pg_roles WHERE rolname = '$DB_USER'")" ]; then
        "${psql[@]}" -c "CREATE ROLE \"$DB_USER\" LOGIN PASSWORD '$DB_PASSWORD'"
    fi
    if [ -z "$("${psql[@]}" -tAc "SELECT 1 FROM pg_database WHERE datname = '$DB_NAME'")" ]; then
        "${psql[@]}" -c "CREATE DATABASE \"$DB_NAME\" OWNER \"$DB_USER\""
    fi
    if [ "$(PGPASSWORD=$DB_PASSWORD psql -h 127.0.0.1 -U "$DB_USER" -d "$DB_NAME" -tAc \
          "SELECT count(*) FROM information_schema.tables WHERE table_schema = 'public'")" = 0 ]; then
        PGPASSWORD=$DB_PASSWORD psql -q -h 127.0.0.1 -U "$DB_USER" -d "$DB_NAME" -v ON_ERROR_STOP=1 \
            -f "$REPO/src/schema.sql"
    fi
}

mono_server() {
    alive "$RUN_DIR/mono.pid" && return
    setsid fastcgi-mono-server4 /applications=/:"$WEB_ROOT" /socket=tcp:127.0.0.1:"$FCGI_PORT" \
        > "$RUN_DIR/mono.log" 2>&1 < /dev/null &
    echo $! > "$RUN_DIR/mono.pid"
    echo mono >> "$RUN_DIR/started"
}

web_server() {
    alive "$RUN_DIR/nginx.pid" && return
    mkdir -p "$RUN_DIR"/{body,fastcgi,proxy,uwsgi,scgi}
    sed -e "s#@RUN_DIR@#$RUN_DIR#g" -e "s#@SITE_PORT@#$SITE_PORT#g" -e "s#@FCGI_PORT@#$FCGI_PORT#g" \
        -e "s#@WEB_ROOT@#$WEB_ROOT#g" -e "s#@REPO@#$REPO#g" "$REPO/deploy/nginx.conf" > "$RUN_DIR/nginx.conf"
    nginx -c "$RUN_DIR/nginx.conf"
    echo nginx >> "$RUN_DIR/started"
}

install
build
database
mono_server
web_server

URL="http://127.0.0.1:$SITE_PORT/preferences/Default.aspx"
# The first request compiles nothing (the site is precompiled) but starts the application.
for _ in $(seq 1 60); do
    code=$(curl -s -o /dev/null -w '%{http_code}' -u 'bsmith:preferences' "$URL" || true)
    [ "$code" = 200 ] && break
    sleep 1
done
echo "Preferences page: $URL (answered $code)"
echo "Sign-ins (user / password): CORP\\ajones / preferences, bsmith / preferences, CORP\\cpolicy / preferences"
