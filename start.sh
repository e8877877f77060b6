#!/usr/bin/env bash
# Starts the site on http://127.0.0.1:8080/: PostgreSQL (with the Northwind database loaded once from
# src/App_Data/northwnd.sql), fastcgi-mono-server4 on 127.0.0.1:9000 and nginx in front. Build first.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
listening() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
as_postgres() { runuser -u postgres -- psql -tAc "$1"; }

service postgresql start >/dev/null
until listening 5432; do sleep 1; done
if [ -z "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'northwnd'")" ]; then
    as_postgres "CREATE ROLE northwnd LOGIN PASSWORD 'northwnd'"
fi
if [ -z "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'northwnd'")" ]; then
    runuser -u postgres -- createdb -O northwnd northwnd
    PGPASSWORD=northwnd psql -q -h 127.0.0.1 -U northwnd -d northwnd -v ON_ERROR_STOP=1 -f "$root/src/App_Data/northwnd.sql"
fi

if ! listening 9000; then
    (cd "$root/src" && exec nohup fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:9000 >/tmp/extjs-fastcgi.log 2>&1 &)
fi
if ! listening 8080; then
    cat >/tmp/extjs-nginx.conf <<CONF
pid /tmp/extjs-nginx.pid;
error_log /tmp/extjs-nginx.log;
events {}
http {
    server {
        listen 127.0.0.1:8080;
        root $root/src;
        location / {
            fastcgi_pass 127.0.0.1:9000;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
    nginx -c /tmp/extjs-nginx.conf
fi

for _ in $(seq 120); do
    [ "$(curl -s -o /dev/null -w '%{http_code}' http://127.0.0.1:8080/Default.aspx)" = 200 ] && { echo "Site up on http://127.0.0.1:8080/"; exit 0; }
    sleep 1
done
echo "The site did not answer; see /tmp/extjs-fastcgi.log" >&2
exit 1
