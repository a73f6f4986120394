#!/usr/bin/env bash
# Builds BELVETRO, then serves it on 127.0.0.1:8080 (nginx + fastcgi-mono-server4) in the background:
# /BELVETRO is src/, /KLKYO is the portal stand-in stubs/KLKYO/. `tools/serve.sh stop` stops both.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
run=/tmp/belvetro-serve
stop() {
  [ -f $run/nginx.pid ] && kill "$(cat $run/nginx.pid)" 2>/dev/null || true
  [ -f $run/mono.pid ] && kill "$(cat $run/mono.pid)" 2>/dev/null || true
  rm -f $run/*.pid
}
stop
[ "${1:-}" = stop ] && exit 0
mkdir -p $run
dotnet build "$top/src/BELVETRO.vbproj" -nologo -v q
cat > $run/nginx.conf <<CONF
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
  access_log off;
  client_body_temp_path $run;
  fastcgi_temp_path $run;
  # Seen here: fastcgi-mono-server4 now and then ends a request with no output (nginx: "upstream sent
  # unexpected FastCGI record: 3"; its log: a thread abort that Thread.ResetAbort finds no abort for).
  # Such a request is sent once more.
  upstream mono {
    server 127.0.0.1:9000 max_fails=0;
    server 127.0.0.1:9000 max_fails=0;
  }
  server {
    listen 127.0.0.1:8080;
    root $top;
    location = /favicon.ico { return 204; }
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass mono;
      fastcgi_next_upstream error invalid_header non_idempotent;
    }
  }
}
CONF
MONO_IOMAP=all nohup fastcgi-mono-server4 --socket=tcp:127.0.0.1:9000 \
  --applications="/BELVETRO:$top/src/,/KLKYO:$top/stubs/KLKYO/" >$run/mono.log 2>&1 &
echo $! > $run/mono.pid
nginx -c $run/nginx.conf
for _ in $(seq 60); do curl -sf -o /dev/null http://127.0.0.1:8080/KLKYO/login.aspx && break; sleep 1; done
echo "BELVETRO: http://127.0.0.1:8080/KLKYO/KLMENU.aspx"
