#!/usr/bin/env bash
# Stand-in for the DataService web site: builds stubs/DataService and serves it at
# http://localhost:1673/DataService/ (mono-fastcgi-server4 behind nginx), or stops it.
# Usage: stubs/dataservice.sh start|stop
set -e
here=$(cd "$(dirname "$0")" && pwd)
run=${TMPDIR:-/tmp}/dataservice
case "$1" in
start)
    dotnet build "$here/DataService/DataService.vbproj" -nologo -v q
    mkdir -p "$run"
    cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:1673;
        root $here;
        location /DataService/ {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:9673;
        }
    }
}
CONF
    fastcgi-mono-server4 --applications=/DataService:"$here/DataService" \
        --socket=tcp:127.0.0.1:9673 > "$run/fastcgi.log" 2>&1 &
    echo $! > "$run/fastcgi.pid"
    nginx -c "$run/nginx.conf"
    for i in $(seq 60); do
        curl -sf "http://localhost:1673/DataService/VehicleCustomersService.asmx?wsdl" > /dev/null && exit 0
        sleep 1
    done
    echo "dataservice: not answering; see $run" >&2
    exit 1
    ;;
stop)
    [ -f "$run/nginx.pid" ] && nginx -c "$run/nginx.conf" -s stop || true
    [ -f "$run/fastcgi.pid" ] && kill "$(cat "$run/fastcgi.pid")" 2>/dev/null || true
    rm -f "$run/fastcgi.pid"
    ;;
*)
    echo "usage: $0 start|stop" >&2
    exit 2
    ;;
esac
