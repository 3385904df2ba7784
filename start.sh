#!/usr/bin/env bash
# Starts the built site (./build.sh first): fastcgi-mono-server4 on a unix socket and nginx on
# 127.0.0.1:$PANEL_PORT (default 8080) in front of it; prints the address once the site answers.
# `./start.sh stop` stops both. Each port keeps its config, pids and logs in out/run/$PANEL_PORT.
set -euo pipefail
cd "$(dirname "$0")"
port=${PANEL_PORT:-8080}
www=${PANEL_WWW:-$PWD/out/www} run=$PWD/out/run/$port

stop() {
  [ -f "$run/nginx.pid" ] && kill "$(cat "$run/nginx.pid")" 2>/dev/null || true
  if [ -f "$run/mono.pid" ]; then
    pid=$(cat "$run/mono.pid")
    kill "$pid" 2>/dev/null || true
    for _ in $(seq 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.2; done
    kill -9 "$pid" 2>/dev/null || true
  fi
  rm -f "$run/nginx.pid" "$run/mono.pid" "$run/fcgi.sock"
}

if [ "${1:-}" = stop ]; then stop; exit 0; fi
[ -f "$www/Web.config" ] || { echo "start.sh: no $www; run ./build.sh first" >&2; exit 1; }
stop
mkdir -p "$run/tmp"

# MONO_IOMAP=all also makes System.Web compare virtual paths without regard to case.
start_mono() {
  rm -f "$run/fcgi.sock"
  MONO_IOMAP=all setsid fastcgi-mono-server4 /applications=/:"$www" /socket=unix:"$run/fcgi.sock" \
    /loglevels=Standard /printlog=true </dev/null >>"$run/mono.log" 2>&1 &
  echo $! > "$run/mono.pid"
}
: > "$run/mono.log"
start_mono

cat > "$run/nginx.conf" <<EOF
worker_processes 1;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
$( [ "$(id -u)" = 0 ] && echo "user root;" )
events { worker_connections 256; }
http {
  access_log $run/nginx-access.log;
  client_body_temp_path $run/tmp/body;
  fastcgi_temp_path $run/tmp/fastcgi;
  proxy_temp_path $run/tmp/proxy;
  scgi_temp_path $run/tmp/scgi;
  uwsgi_temp_path $run/tmp/uwsgi;
  client_max_body_size 100m;
  server {
    listen 127.0.0.1:$port;
    root $www;
    location ~* ^/(bin|app_data|app_code)(/|$) { return 404; }
    # A request over client_max_body_size is answered with the upload-too-large page (as a GET
    # without the body, which nginx has not read).
    error_page 413 /NeatUpload/Error413.aspx;
    location = /NeatUpload/Error413.aspx {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_param CONTENT_LENGTH "";
      fastcgi_param CONTENT_TYPE "";
      fastcgi_pass_request_body off;
      fastcgi_pass unix:$run/fcgi.sock;
    }
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass unix:$run/fcgi.sock;
    }
  }
}
EOF
nginx -e "$run/nginx-error.log" -p "$run" -c "$run/nginx.conf" </dev/null >>"$run/nginx-error.log" 2>&1 ||
  { echo "start.sh: nginx did not start:" >&2; cat "$run/nginx-error.log" >&2; stop; exit 1; }

# The first request starts the application; wait until a page (not nginx's 502) answers.
restarts=0
for _ in $(seq 240); do
  code=$( (exec 3<>"/dev/tcp/127.0.0.1/$port" && printf 'GET / HTTP/1.0\r\n\r\n' >&3 && read -r -t 60 _ c _ <&3 && echo "$c") 2>/dev/null || true)
  case $code in ''|502|503|504) ;; *) echo "http://127.0.0.1:$port/"; exit 0 ;; esac
  # Mono 6.8 now and then dies loading the site's assemblies at the first request: start it again, twice at most.
  if ! kill -0 "$(cat "$run/mono.pid")" 2>/dev/null; then
    ((++restarts <= 2)) || break
    echo "start.sh: mono ended while starting; starting it again" >>"$run/mono.log"
    start_mono
  fi
  sleep 0.5
done
echo "start.sh: the site did not answer; see $run/mono.log" >&2
tail -20 "$run/mono.log" >&2
stop
exit 1
