#!/usr/bin/env bash
# Builds the site and serves it on http://127.0.0.1:$PORT (default 8080) until stopped:
# Mono's FastCGI server runs the page behind nginx, whose basic auth (stubs/htpasswd)
# stands in for the product's sign-in and hands the user on as REMOTE_USER.
set -euo pipefail
cd "$(dirname "$0")"
root=$PWD
port=${PORT:-8080}
fastcgi_port=${FASTCGI_PORT:-$((port + 1))}
scratch=$(mktemp -d)
dotnet build src/App.vbproj -nologo -v q
mkdir -p "$scratch/logs"
cat > "$scratch/nginx.conf" <<CONF
worker_processes 1;
pid $scratch/nginx.pid;
error_log $scratch/logs/error.log;
daemon off;
events {}
http {
    access_log off;
    client_body_temp_path $scratch/client_body;
    fastcgi_temp_path $scratch/fastcgi;
    proxy_temp_path $scratch/proxy;
    uwsgi_temp_path $scratch/uwsgi;
    scgi_temp_path $scratch/scgi;
    server {
        listen 127.0.0.1:$port;
        auth_basic "Screen Options";
        auth_basic_user_file $root/stubs/htpasswd;
        location ~ ^/(App_Data|bin)/ {
            return 404;
        }
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME $root/src\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$fastcgi_port;
        }
    }
}
CONF
trap 'kill $(jobs -p) 2>/dev/null; wait; rm -rf "$scratch"' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 --applications=/:"$root/src" --socket=tcp:127.0.0.1:$fastcgi_port &
nginx -p "$scratch" -c "$scratch/nginx.conf" -e "$scratch/logs/error.log" &
echo "Serving http://127.0.0.1:$port/preferences/screenoptionspasswords.aspx?PasswordListID=1"
wait -n
