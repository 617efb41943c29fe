#!/usr/bin/env bash
# Builds the site, then serves src/ on http://127.0.0.1:$PORT/Inquiry.aspx (PORT defaults to 8080):
# nginx in front, Mono's FastCGI server behind it. Both run in the foreground and stop when this ends.
set -euo pipefail
cd "$(dirname "$0")"
port="${PORT:-8080}"
site="$PWD/src"
dotnet build src/App.vbproj -nologo -v q
run="$(mktemp -d)"
cat > "$run/nginx.conf" <<EOF
daemon off;
master_process off;
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
    access_log off;
    client_body_temp_path $run/body;
    fastcgi_temp_path $run/fastcgi;
    server {
        listen 127.0.0.1:$port;
        root $site;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass unix:$run/fastcgi.sock;
        }
    }
}
EOF
fastcgi-mono-server4 --applications=/:"$site" --socket=unix:"$run/fastcgi.sock" &
fastcgi=$!
nginx -e "$run/error.log" -p "$run" -c "$run/nginx.conf" &
web=$!
trap 'kill $web $fastcgi 2>/dev/null; wait; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM
echo "Serving http://127.0.0.1:$port/Inquiry.aspx?IsImport=1"
wait -n $fastcgi $web
