#!/usr/bin/env bash
# Starts the site: builds it, creates the database from its schema if absent, and serves src/ through
# fastcgi-mono-server4 behind nginx on 127.0.0.1:$PORT (8080 by default) until stopped (Ctrl-C).
set -euo pipefail
cd "$(dirname "$0")"
PORT="${PORT:-8080}"
dotnet build src/App.vbproj
dotnet build stubs/SignIn/SignIn.vbproj
[ -f src/App_Data/App.db ] || sqlite3 src/App_Data/App.db < src/App_Data/schema.sql
run=$(mktemp -d)
cat > "$run/nginx.conf" <<CONF
daemon off;
user $(id -un);
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
    access_log off;
    client_body_temp_path $run;
    fastcgi_temp_path $run;
    server {
        listen 127.0.0.1:$PORT;
        root $PWD/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass unix:$run/mono.sock;
        }
    }
}
CONF
MONO_IOMAP=all fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=unix --filename="$run/mono.sock" &
mono=$!
nginx -c "$run/nginx.conf" &
web=$!
trap 'kill $mono $web 2>/dev/null; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM
echo "Serving http://127.0.0.1:$PORT/Default.aspx"
wait
