#!/usr/bin/env bash
# Builds the Feature Access page and serves it with fastcgi-mono-server4 behind nginx on
# 127.0.0.1:$PORT (default 8080), until stopped. "site.sh test" runs the tests against it instead,
# then stops it.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FCGI_PORT=${FCGI_PORT:-9000}
export MONO_IOMAP=all
dotnet build src/App.vbproj -nologo -v:q
run=$(mktemp -d)
cat > "$run/nginx.conf" <<CONF
daemon off;
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
  access_log off;
  client_body_temp_path $run;
  server {
    listen 127.0.0.1:$PORT;
    root $PWD/src;
    location ~* ^/(App_Data|bin|obj)/ { return 404; }
    location / {
      fastcgi_pass 127.0.0.1:$FCGI_PORT;
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
    }
  }
}
CONF
fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:$FCGI_PORT > "$run/mono.log" 2>&1 &
mono_pid=$!
nginx -c "$run/nginx.conf" &
nginx_pid=$!
trap 'kill $mono_pid $nginx_pid 2>/dev/null; wait 2>/dev/null; rm -rf "$run"' EXIT
page=http://127.0.0.1:$PORT/admin/featureaccess/Default.aspx
for i in $(seq 60); do curl -sf -o /dev/null "$page" && break; sleep 1; done
if [ "${1:-}" != test ]; then
  echo "Feature Access: $page"
  wait
  exit
fi
dotnet build tests/Tests.vbproj -nologo -v:q
set +e
SITE=http://127.0.0.1:$PORT/ mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Tests.dll | tee "$run/tests.log"
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$run/tests.log" | tail -1 |
  { read -r total errors failed skipped && echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"; }
exit $status
