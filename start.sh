#!/usr/bin/env bash
# Builds the site and serves it: Mono's FastCGI server behind nginx, both on 127.0.0.1.
# PORT (8080 unless set) is where nginx listens; FASTCGI_PORT (9000 unless set) is Mono's.
set -eu
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-9000}
SRC=$PWD/src
dotnet build src/App.vbproj -nologo -v quiet
RUN=$(mktemp -d)
cat > "$RUN/nginx.conf" <<CONF
worker_processes 1;
pid $RUN/nginx.pid;
error_log stderr;
events {}
http {
    access_log off;
    client_body_temp_path $RUN/body;
    fastcgi_temp_path $RUN/fastcgi;
    proxy_temp_path $RUN/proxy;
    uwsgi_temp_path $RUN/uwsgi;
    scgi_temp_path $RUN/scgi;
    server {
        listen 127.0.0.1:$PORT;
        root $SRC;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
        }
    }
}
CONF
fastcgi-mono-server4 /applications=/:"$SRC" /socket=tcp:127.0.0.1:"$FASTCGI_PORT" &
MONO=$!
nginx -e stderr -p "$RUN" -c "$RUN/nginx.conf" -g 'daemon off;' &
NGINX=$!
trap 'kill $MONO $NGINX 2>/dev/null; rm -rf "$RUN"' EXIT
trap 'exit 0' INT TERM
echo "Feature Access: http://127.0.0.1:$PORT/admin/featureaccess/Default.aspx"
wait
