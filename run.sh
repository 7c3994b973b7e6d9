#!/bin/bash
# ./run.sh test   builds everything, starts MariaDB and the site on 127.0.0.1, runs all the tests, stops both
# ./run.sh start  builds, starts MariaDB with the schema and the sample data and the site, prints the page's address
# ./run.sh stop   stops what start started
set -e
ROOT=$(cd "$(dirname "$0")" && pwd)
RUN="$ROOT/.run"
DB_PORT=3307        # as in src/web.config and tests/App.config
SITE_PORT=8090      # as in tests/App.config
FASTCGI_PORT=9090
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

sql() { mariadb --no-defaults --default-character-set=utf8mb4 --socket="$RUN/mysql.sock" -uroot "$@"; }

build() {
    dotnet build "$ROOT/tests/Fennoren.PO.Transaction.Tests.vbproj" -nologo -v q -clp:ErrorsOnly
}

start_db() {
    rm -rf "$RUN/db" && mkdir -p "$RUN"
    mariadb-install-db --no-defaults --datadir="$RUN/db" --user="$(id -un)" --auth-root-authentication-method=normal --skip-test-db >"$RUN/db-install.log" 2>&1
    mariadbd --no-defaults --datadir="$RUN/db" --socket="$RUN/mysql.sock" --pid-file="$RUN/mysql.pid" --log-error="$RUN/mysql.err" \
        --user="$(id -un)" --bind-address=127.0.0.1 --port=$DB_PORT --skip-name-resolve --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci >"$RUN/mysql.out" 2>&1 &
    for i in $(seq 60); do sql -e "SELECT 1" >/dev/null 2>&1 && break; sleep 1; done
    sql -e "CREATE DATABASE shopaid; CREATE USER 'shopaid'@'127.0.0.1' IDENTIFIED BY 'shopaid'; GRANT ALL ON shopaid.* TO 'shopaid'@'127.0.0.1';"
    sql shopaid <"$ROOT/db/schema.sql"
    sql shopaid <"$ROOT/stubs/db/sample.sql"
}

start_site() {
    sed "s#@RUN@#$RUN#g; s#@PORT@#$SITE_PORT#g; s#@FASTCGI_PORT@#$FASTCGI_PORT#g" "$ROOT/stubs/host/nginx.conf" >"$RUN/nginx.conf"
    fastcgi-mono-server4 /applications=/:"$ROOT/src" /socket=tcp:127.0.0.1:$FASTCGI_PORT >"$RUN/fastcgi.log" 2>&1 &
    echo $! >"$RUN/fastcgi.pid"
    nginx -c "$RUN/nginx.conf" -p "$RUN" 2>/dev/null
    for i in $(seq 60); do (echo >/dev/tcp/127.0.0.1/$FASTCGI_PORT) 2>/dev/null && break; sleep 1; done
}

stop() {
    [ -f "$RUN/nginx.pid" ] && nginx -c "$RUN/nginx.conf" -p "$RUN" -s stop 2>/dev/null || true
    [ -f "$RUN/fastcgi.pid" ] && kill "$(cat "$RUN/fastcgi.pid")" 2>/dev/null || true
    [ -S "$RUN/mysql.sock" ] && mariadb-admin --no-defaults --socket="$RUN/mysql.sock" -uroot shutdown 2>/dev/null || true
    rm -f "$RUN/fastcgi.pid"
}

case "$1" in
test)
    build
    stop
    trap stop EXIT
    start_db
    start_site
    PACKAGES=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
    mono "$PACKAGES/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" "$ROOT/tests/bin/Fennoren.PO.Transaction.Tests.dll" -parallel none -noshadow
    ;;
start)
    build
    stop
    start_db
    start_site
    echo "http://127.0.0.1:$SITE_PORT/ShowIxtelin.aspx"
    ;;
stop)
    stop
    ;;
*)
    echo "usage: $0 test|start|stop" >&2
    exit 2
    ;;
esac
