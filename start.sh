#!/bin/bash
# Starts the site on 127.0.0.1: PostgreSQL (the schema is loaded when the database is absent, and
# existing data is kept), the ASP.NET host (fastcgi-mono-server4) and nginx in front of it.
set -euo pipefail
cd "$(dirname "$0")"
SITE="$PWD/src"
PORT="${PORT:-8080}"

pg_ctlcluster 15 main start 2>/dev/null || true
if ! su postgres -c "psql -tAc \"SELECT 1 FROM pg_roles WHERE rolname = 'app'\"" | grep -q 1; then
    su postgres -c "psql -qc \"CREATE ROLE app LOGIN PASSWORD 'app'\""
fi
if ! su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'passwords'\"" | grep -q 1; then
    su postgres -c "createdb -O app passwords"
    PGPASSWORD=app psql -h 127.0.0.1 -U app -d passwords -v ON_ERROR_STOP=1 -q -f src/schema.sql
fi

dotnet build App.sln -v q -nologo

pkill -f fastcgi-mono-server4 || true
[ -f /tmp/site-nginx.pid ] && nginx -c /tmp/site-nginx.conf -s stop 2>/dev/null || true
sleep 1
cat > /tmp/site-nginx.conf <<CONF
pid /tmp/site-nginx.pid;
error_log /tmp/site-nginx.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:$PORT;
        root $SITE;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:9000;
        }
    }
}
CONF
setsid nohup fastcgi-mono-server4 /applications=/:"$SITE" /socket=tcp:127.0.0.1:9000 >/tmp/site-fastcgi.log 2>&1 < /dev/null &
nginx -c /tmp/site-nginx.conf

URL="http://127.0.0.1:$PORT/passwords/shared/addpasswordlist.aspx?NodeID=0&private=false"
for i in $(seq 1 60); do
    curl -sf -o /dev/null "$URL" && break
    sleep 1
done
echo "The Add Password List form: $URL"
