#!/usr/bin/env bash
# Starts or stops the page's site: PostgreSQL on 127.0.0.1:55432 (its own cluster, made with
# db/schema.sql on the first start), fastcgi-mono-server4 serving src/, and nginx on 127.0.0.1:8093.
#   ./site.sh start | stop | test   (test: start, run the tests, stop)
set -eu
cd "$(dirname "$0")"
APP=$PWD
RUN=/tmp/dept-issue-kit
PG=/usr/lib/postgresql/15/bin
URL=http://127.0.0.1:8093/Indent/DeptIssueKitMarkingDetails.aspx

start() {
    dotnet build src -nologo -v q
    mkdir -p $RUN
    new=
    if [ ! -d $RUN/pg ]; then
        install -d -o postgres $RUN/pg
        runuser -u postgres -- $PG/initdb -D $RUN/pg -U postgres -A trust >/dev/null
        new=1
    fi
    runuser -u postgres -- $PG/pg_ctl -D $RUN/pg -o "-h 127.0.0.1 -p 55432 -k $RUN/pg" -l $RUN/pg/log -w start >/dev/null
    if [ -n "$new" ]; then
        psql -h 127.0.0.1 -p 55432 -U postgres -q -c "CREATE DATABASE stores"
        psql -h 127.0.0.1 -p 55432 -U postgres -q -d stores -v ON_ERROR_STOP=1 -f db/schema.sql
    fi
    setsid fastcgi-mono-server4 /applications=/:$APP/src/ /socket=tcp:127.0.0.1:9093 >$RUN/fastcgi.log 2>&1 &
    echo $! >$RUN/fastcgi.pid
    cat >$RUN/nginx.conf <<CONF
pid $RUN/nginx.pid;
error_log $RUN/nginx.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:8093;
        root $APP/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:9093;
        }
    }
}
CONF
    nginx -c $RUN/nginx.conf
    for i in $(seq 60); do
        curl -sf -o /dev/null "$URL" && break
        sleep 1
    done
    echo "$URL?IssueNo=<issue number>"
}

stop() {
    [ -f $RUN/nginx.pid ] && nginx -c $RUN/nginx.conf -s stop
    [ -f $RUN/fastcgi.pid ] && kill $(cat $RUN/fastcgi.pid) && rm $RUN/fastcgi.pid
    runuser -u postgres -- $PG/pg_ctl -D $RUN/pg -m fast -w stop >/dev/null
}

case "${1:-}" in
    start) start ;;
    stop) stop ;;
    test) start; status=0; SITE_URL=$URL dotnet test tests || status=$?; stop; exit $status ;;
    *) echo "usage: $0 start|stop|test" >&2; exit 2 ;;
esac
