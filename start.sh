#!/usr/bin/env bash
# Installs what a bare machine lacks, builds the System Settings screen and serves it:
# nginx on 127.0.0.1:$PORT (8080) in front of mono-fastcgi-server4 on 127.0.0.1:$FCGI_PORT (9000).
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$PWD PORT=${PORT:-8080} FCGI=${FCGI_PORT:-9000}

need=()
command -v curl >/dev/null || need+=(curl)
command -v npm >/dev/null || need+=(npm)
for p in mono-runtime mono-devel libmono-system-web4.0-cil mono-fastcgi-server4 nginx-light chromium chromium-driver; do
    dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends "${need[@]}"
fi

[ -d node_modules/ace-builds ] && [ -d node_modules/jquery ] || npm install --no-audit --no-fund
mkdir -p src/App_JScript
cp node_modules/jquery/dist/jquery.min.js src/App_JScript/jquery-3.4.1.min.js
cp node_modules/ace-builds/src-min-noconflict/ace.js node_modules/ace-builds/src-min-noconflict/mode-powershell.js src/App_JScript/

dotnet build src/App.vbproj

./stop.sh
mkdir -p host/run
sed -e "s|ROOT|$ROOT|g" -e "s|PORT|$PORT|g" -e "s|FCGI|$FCGI|g" host/nginx.conf > host/run/nginx.conf
MONO_IOMAP=all setsid fastcgi-mono-server4 /applications=/:"$ROOT/src" /socket=tcp:127.0.0.1:"$FCGI" \
    > host/run/fastcgi.log 2>&1 < /dev/null &
echo $! > host/run/fastcgi.pid
nginx -c "$ROOT/host/run/nginx.conf" -p "$ROOT/host/run"

for _ in $(seq 60); do
    code=$(curl -s -o /dev/null -w '%{http_code}' "http://127.0.0.1:$PORT/admin/systemsettings/Default.aspx" || true)
    [ "$code" = 200 ] && { echo "Serving http://127.0.0.1:$PORT/admin/systemsettings/Default.aspx"; exit 0; }
    sleep 2
done
echo "The site did not answer 200 (last: $code); see host/run/fastcgi.log" >&2
exit 1
