#!/usr/bin/env bash
# The ICU flow sheet on this machine:
#   bash run.sh start   starts PostgreSQL (creating the database from db/schema.sql where it is
#                       missing), builds, and serves the application on 127.0.0.1:$PORT until stopped
#   bash run.sh test    builds, makes the database anew with the tests' data, serves the
#                       application and runs the tests against it
# PORT (8080) is the address to open; FASTCGI_PORT (9000) is where nginx hands requests to Mono.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-9000}
export MONO_IOMAP=all
here=$PWD
run=$here/.run
sql() { su postgres -c "psql -v ON_ERROR_STOP=1 -qtA $*"; }
owner_sql() { PGPASSWORD=icuchart psql -h 127.0.0.1 -U icuchart -d icuchart -v ON_ERROR_STOP=1 -q "$@"; }

database() {
    pg_ctlcluster 15 main start 2>/dev/null || pg_ctlcluster 15 main status >/dev/null
    [ "$(sql "-c \"SELECT 1 FROM pg_roles WHERE rolname = 'icuchart'\"")" = 1 ] ||
        sql "-c \"CREATE ROLE icuchart LOGIN PASSWORD 'icuchart'\""
    if [ "${1:-}" = anew ]; then sql "-c 'DROP DATABASE IF EXISTS icuchart WITH (FORCE)'"; fi
    if [ "$(sql "-c \"SELECT 1 FROM pg_database WHERE datname = 'icuchart'\"")" != 1 ]; then
        sql "-c 'CREATE DATABASE icuchart OWNER icuchart'"
        owner_sql -f db/schema.sql
    fi
}

serve() {
    mkdir -p "$run"
    cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
    access_log $run/nginx-access.log;
    client_body_temp_path $run/client_body;
    fastcgi_temp_path $run/fastcgi_temp;
    proxy_temp_path $run/proxy_temp;
    uwsgi_temp_path $run/uwsgi_temp;
    scgi_temp_path $run/scgi_temp;
    server {
        listen 127.0.0.1:$PORT;
        root $here/src;
        location / {
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
    fastcgi-mono-server4 /applications=/:"$here/src" /socket=tcp:127.0.0.1:"$FASTCGI_PORT" > "$run/fastcgi.log" 2>&1 &
    echo $! > "$run/fastcgi.pid"
    nginx -c "$run/nginx.conf"
    trap stop EXIT
    for _ in $(seq 60); do
        curl -s -o /dev/null "http://127.0.0.1:$PORT/Login.aspx" && return 0
        sleep 1
    done
    echo "the application did not answer; see $run/fastcgi.log" >&2
    return 1
}

stop() {
    nginx -c "$run/nginx.conf" -s stop 2>/dev/null || true
    kill "$(cat "$run/fastcgi.pid")" 2>/dev/null || true
}

case "${1:-}" in
start)
    database
    dotnet build src/App.vbproj -nologo -v q -clp:ErrorsOnly
    serve
    echo "Serving the ICU flow sheet at http://127.0.0.1:$PORT/NS/ICUChart.aspx?IpNo=…&Pt_No=…&DoCode=… (Ctrl-C stops it)"
    wait "$(cat "$run/fastcgi.pid")"
    ;;
test)
    dotnet build src/App.vbproj -nologo -v q -clp:ErrorsOnly
    dotnet build tests/Tests.vbproj -nologo -v q -clp:ErrorsOnly
    database anew
    owner_sql -f tests/data.sql
    serve
    ICU_URL="http://127.0.0.1:$PORT" mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Tests.dll
    ;;
*)
    echo "usage: bash run.sh start|test" >&2
    exit 2
    ;;
esac
