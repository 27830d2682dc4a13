#!/bin/bash
# Builds the page and serves it at http://127.0.0.1:PORT/admin/systemsettings/Default.aspx (PORT defaults
# to 8080) with Mono's FastCGI server behind nginx, both on 127.0.0.1. Runs until stopped (Ctrl+C).
set -e
cd "$(dirname "$0")"
PORT="${1:-8080}"
FCGI_PORT="${FCGI_PORT:-$((PORT + 1000))}"
ROOT="$PWD"
dotnet build src/App.vbproj -nologo -v q -p:OutDir="$ROOT/site/bin/"
# Client libraries the page links (package.json): installed once, then copied into the web root.
[ -d node_modules ] || npm install --no-audit --no-fund
mkdir -p site/App_JScript
cp node_modules/jquery/dist/jquery.min.js site/App_JScript/jquery-1.12.4.min.js
cp node_modules/ace-builds/src-min-noconflict/ace.js node_modules/ace-builds/src-min-noconflict/mode-powershell.js site/App_JScript/
RUN="$(mktemp -d)"
mkdir -p "$RUN/temp"
chmod 755 "$RUN"; chmod 777 "$RUN/temp"
cat > "$RUN/nginx.conf" <<CONF
worker_processes 1;
pid $RUN/nginx.pid;
error_log $RUN/error.log;
events { worker_connections 64; }
http {
    include /etc/nginx/mime.types;
    access_log off;
    client_body_temp_path $RUN/temp/body;
    fastcgi_temp_path $RUN/temp/fastcgi;
    proxy_temp_path $RUN/temp/proxy;
    uwsgi_temp_path $RUN/temp/uwsgi;
    scgi_temp_path $RUN/temp/scgi;
    client_max_body_size 20m;
    server {
        listen 127.0.0.1:$PORT;
        root $ROOT/site;
        location ~* \.(css|js|png|gif|jpg|jpeg|ico)$ { try_files \$uri =404; }
        location / {
            fastcgi_pass 127.0.0.1:$FCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
export MONO_IOMAP=all
fastcgi-mono-server4 /applications=/:"$ROOT/site" /socket=tcp:127.0.0.1:$FCGI_PORT > "$RUN/fastcgi.log" 2>&1 &
FCGI_PID=$!
nginx -c "$RUN/nginx.conf" -g 'daemon off;' &
NGINX_PID=$!
trap 'kill $NGINX_PID $FCGI_PID 2>/dev/null; wait 2>/dev/null; rm -rf "$RUN"' EXIT INT TERM
echo "Serving http://127.0.0.1:$PORT/admin/systemsettings/Default.aspx"
wait
