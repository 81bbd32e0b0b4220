#!/usr/bin/env bash
# Installs, builds, starts, stops and tests the bill page ShowObdaTo.aspx.
#   ./bill.sh start   install what is missing, load the database, build, serve the page
#   ./bill.sh stop    end the web host processes that start began
#   ./bill.sh test    start, run the tests, stop
# Settings: BILL_PORT (the page's port on 127.0.0.1, default 8090), BILL_FCGI_PORT (default 9090).
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$PWD
PORT=${BILL_PORT:-8090}
FCGI_PORT=${BILL_FCGI_PORT:-9090}
RUN=$ROOT/out/run
WWW=$ROOT/out/www
SITE=$WWW/shopaid
URL=http://127.0.0.1:$PORT/shopaid/billpages/ShowObdaTo.aspx

install() {
  local missing=""
  for p in mono-complete mariadb-server mono-fastcgi-server4 nginx-light; do
    dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"
  done
  if [ -n "$missing" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing
  fi
  mysqladmin ping --silent 2>/dev/null || service mariadb start
  mysql < db/shopaid.sql
  dotnet build src/FennorenBillTransaction.vbproj -c Release -nologo -v q
}

deploy() {
  rm -rf "$SITE"
  mkdir -p "$SITE/bin" "$SITE/billpages/bills/Terms" "$RUN/tmp"
  cp src/bin/Release/net48/*.dll "$SITE/bin/"
  cp src/Web.config "$SITE/"
  cp src/ShowObdaTo.aspx "$SITE/billpages/"
}

start() {
  stop
  install
  deploy
  nohup fastcgi-mono-server4 /applications=/shopaid:"$SITE" /socket=tcp:127.0.0.1:"$FCGI_PORT" \
    >"$RUN/fastcgi.log" 2>&1 &
  echo $! >"$RUN/fastcgi.pid"
  cat >"$RUN/nginx.conf" <<CONF
worker_processes 1;
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/nginx-error.log;
events { worker_connections 64; }
http {
  access_log off;
  client_body_temp_path $RUN/tmp/body;
  fastcgi_temp_path $RUN/tmp/fastcgi;
  proxy_temp_path $RUN/tmp/proxy;
  uwsgi_temp_path $RUN/tmp/uwsgi;
  scgi_temp_path $RUN/tmp/scgi;
  server {
    listen 127.0.0.1:$PORT;
    root $WWW;
    location / {
      fastcgi_pass 127.0.0.1:$FCGI_PORT;
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
    }
  }
}
CONF
  nohup nginx -c "$RUN/nginx.conf" >"$RUN/nginx.log" 2>&1 &
  echo $! >"$RUN/nginx.pid.start"
  for i in $(seq 1 90); do
    case "$(curl -s -o /dev/null -w '%{http_code}' "$URL")" in 000|502|503|504) sleep 1 ;; *) break ;; esac
  done
  echo "The bill page: $URL"
}

stop() {
  for f in "$RUN/nginx.pid.start" "$RUN/fastcgi.pid"; do
    if [ -f "$f" ]; then
      kill "$(cat "$f")" 2>/dev/null || true
      rm -f "$f"
    fi
  done
}

test() {
  start
  trap stop EXIT
  BILL_URL=$URL BILL_SITE=$SITE BILL_ROOT=$ROOT dotnet test tests/FennorenBillTransaction.Tests.vbproj -nologo
}

"${1:-start}"
