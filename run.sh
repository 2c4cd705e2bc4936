#!/usr/bin/env bash
# Builds the site and serves it on http://127.0.0.1:8000/ with its stand-ins:
# fastcgi-mono-server4 behind nginx, Debian's mosquitto on 127.0.0.1:1883, the Kodi stand-in on 127.0.0.1:8080.
#   ./run.sh         build, start, and stop everything on Ctrl-C
#   ./run.sh start   build and start in the background      ./run.sh stop   stop what start started
# SITE_PORT (default 8000) serves a second copy beside the first, with its own data folder .run/<port>/data;
# a stand-in whose port is already taken is left to the copy that started it.
set -e
ROOT=$(cd "$(dirname "$0")" && pwd)
PORT=${SITE_PORT:-8000}
RUN=$ROOT/.run/$PORT
DATA=$RUN/data

stop() {
  for p in nginx fastcgi kodi mosquitto; do
    if [ -f "$RUN/$p.pid" ]; then kill "$(cat "$RUN/$p.pid")" 2>/dev/null || true; rm -f "$RUN/$p.pid"; fi
  done
}

start() {
  dotnet build "$ROOT/src/WebApp.vbproj" -nologo -v q
  dotnet build "$ROOT/stubs/Kodi/KodiStandIn.vbproj" -nologo -v q
  stop
  mkdir -p "$RUN/tmp" "$DATA"
  if ! (exec 3<>/dev/tcp/127.0.0.1/1883) 2>/dev/null; then
    mosquitto -v -p 1883 > "$RUN/mosquitto.log" 2>&1 & echo $! > "$RUN/mosquitto.pid"
  fi
  if ! (exec 3<>/dev/tcp/127.0.0.1/8080) 2>/dev/null; then
    mono "$ROOT/stubs/Kodi/bin/Debug/net48/KodiStandIn.exe" 8080 > "$RUN/kodi.log" 2>&1 & echo $! > "$RUN/kodi.pid"
  fi
  # The site's data files (users, event log, history) live under their Windows names in the data folder.
  (cd "$DATA" && TMPDIR="$RUN/tmp" exec fastcgi-mono-server4 /applications=/:"$ROOT/src/" /socket=tcp:127.0.0.1:$((PORT + 1000)) \
    > "$RUN/fastcgi.log" 2>&1) & echo $! > "$RUN/fastcgi.pid"
  cat > "$RUN/nginx.conf" <<CONF
pid $RUN/nginx.pid;
error_log $RUN/nginx-error.log;
events {}
http {
  access_log off;
  client_body_temp_path $RUN/tmp/body; fastcgi_temp_path $RUN/tmp/fastcgi; proxy_temp_path $RUN/tmp/proxy;
  uwsgi_temp_path $RUN/tmp/uwsgi; scgi_temp_path $RUN/tmp/scgi;
  server {
    listen 127.0.0.1:$PORT;
    root $ROOT/src;
    index Default.aspx;
    location / {
      fastcgi_index Default.aspx;
      fastcgi_pass 127.0.0.1:$((PORT + 1000));
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
    }
  }
}
CONF
  nginx -c "$RUN/nginx.conf"
  for i in $(seq 1 120); do
    case $(curl -s -o /dev/null -w "%{http_code}" http://127.0.0.1:$PORT/Default.aspx) in 2*|3*) return 0 ;; esac
    sleep 1
  done
  echo "the site did not answer; see $RUN/fastcgi.log" >&2; return 1
}

case "${1:-}" in
  start) start ;;
  stop) stop ;;
  *) trap stop EXIT INT TERM; start; echo "Serving http://127.0.0.1:$PORT/ (Ctrl-C stops)"; wait ;;
esac
