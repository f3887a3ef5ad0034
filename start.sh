#!/usr/bin/env bash
# Builds the site and serves it on 127.0.0.1:$PORT (default 8080) with nginx in front of
# mono-fastcgi-server4 (on 127.0.0.1:$FASTCGI_PORT, default 9000); creates the database from
# src/App_Data/Laundry.sql when there is none. Stops what it started before;
# `./start.sh stop` only stops it.
cd "$(dirname "$0")"
root=$PWD run=$PWD/.run
PORT=${PORT:-8080} FASTCGI_PORT=${FASTCGI_PORT:-9000}
kill $(cat "$run"/*.pid 2>/dev/null) 2>/dev/null && sleep 1
rm -f "$run"/*.pid
[ "${1:-}" = stop ] && exit 0
dotnet build src/App.vbproj -nologo -v:q || exit 1
[ -f src/App_Data/Laundry.db ] || sqlite3 src/App_Data/Laundry.db < src/App_Data/Laundry.sql || exit 1
mkdir -p "$run"
cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
    include /etc/nginx/mime.types;
    access_log off;
    client_body_temp_path $run/body; proxy_temp_path $run/proxy; fastcgi_temp_path $run/fastcgi;
    uwsgi_temp_path $run/uwsgi; scgi_temp_path $run/scgi;
    server {
        listen 127.0.0.1:$PORT;
        root $root/src;
        location /ReportServer/ { alias $root/stubs/ReportServer/; }
        location / {
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
fastcgi-mono-server4 /applications=/:$root/src/ /socket=tcp:127.0.0.1:$FASTCGI_PORT > "$run/fastcgi.log" 2>&1 &
echo $! > "$run/fastcgi.pid"
nginx -p "$run" -c "$run/nginx.conf" || exit 1
page="http://127.0.0.1:$PORT/Laundry/Reports/ReportForm.aspx"
for i in $(seq 60); do curl -sf -o /dev/null "$page" && break; sleep 1; done
kill -0 $(cat "$run/fastcgi.pid") || { echo "mono-fastcgi-server4 did not start: see $run/fastcgi.log"; exit 1; }
echo "The site is at $page?Report=CollectionReport"
