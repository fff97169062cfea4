#!/usr/bin/env bash
# Starts the page: nginx on 127.0.0.1:$PORT in front of fastcgi-mono-server4, until stopped.
# APP_ROOT (default src) is the web application's root; its App_Data holds the database.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
APP_ROOT=$(cd "${APP_ROOT:-src}" && pwd)
FASTCGI_PORT=$((PORT + 1))

if [ ! -f src/bin/SignIn.dll ] || [ -n "$(find src stubs -name obj -prune -o -newer src/bin/SignIn.dll \( -name '*.vb' -o -name '*.vbproj' -o -name '*.txt' \) -print -quit)" ]; then
    dotnet build stubs/SignIn/SignIn.vbproj -nologo -v q
fi

DB="$APP_ROOT/App_Data/folder.db"
if [ ! -f "$DB" ]; then
    mkdir -p "$APP_ROOT/App_Data"
    cat src/App_Data/schema.sql stubs/sample.sql | sqlite3 "$DB"
fi

RUN=$(mktemp -d)
cat > "$RUN/nginx.conf" <<CONF
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/error.log;
events {}
http {
    access_log off;
    client_body_temp_path $RUN;
    server {
        listen 127.0.0.1:$PORT;
        root $APP_ROOT;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
        }
    }
}
CONF

trap 'kill $(jobs -p) 2>/dev/null; wait; rm -rf "$RUN"' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /socket=tcp:127.0.0.1:$FASTCGI_PORT /applications=/:"$APP_ROOT" > "$RUN/fastcgi.log" 2>&1 &
nginx -p "$RUN" -c "$RUN/nginx.conf" &
echo "Open http://127.0.0.1:$PORT/signin.aspx?UserID=1&HostID=1"
wait
