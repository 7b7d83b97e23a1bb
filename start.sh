#!/bin/bash
# Builds the site, creates its database from the shipped schema when it is missing, and serves
# it on 127.0.0.1:$PORT (default 8080) with fastcgi-mono-server4 behind nginx until stopped
# (Ctrl+C or SIGTERM), then ends the two servers it started. FCGI_PORT defaults to PORT + 1.
set -e
cd "$(dirname "$0")"
SITIO="$PWD/src"
PORT="${PORT:-8080}"
FCGI_PORT="${FCGI_PORT:-$((PORT + 1))}"
dotnet build src -nologo -v q
[ -f src/App_Data/Bridge.db ] || sqlite3 src/App_Data/Bridge.db < src/App_Data/Bridge.sql
RUN="$(mktemp -d)"
cat > "$RUN/nginx.conf" <<CONF
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/error.log;
events {}
http {
  access_log off;
  client_body_temp_path $RUN/body;
  fastcgi_temp_path $RUN/fastcgi;
  proxy_temp_path $RUN/proxy;
  scgi_temp_path $RUN/scgi;
  uwsgi_temp_path $RUN/uwsgi;
  server {
    listen 127.0.0.1:$PORT;
    root $SITIO;
    location / {
      fastcgi_pass 127.0.0.1:$FCGI_PORT;
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
    }
  }
}
CONF
fastcgi-mono-server4 /applications=/:"$SITIO" /socket=tcp:127.0.0.1:$FCGI_PORT &
FCGI=$!
nginx -c "$RUN/nginx.conf" &
NGINX=$!
trap 'kill $FCGI $NGINX 2>/dev/null; rm -rf "$RUN"' EXIT
trap 'exit 0' INT TERM
echo "Bridge: http://127.0.0.1:$PORT/Apelaciones.aspx"
wait
