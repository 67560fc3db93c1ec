#!/usr/bin/env bash
# Stops what start.sh started.
cd "$(dirname "$0")"
[ -f host/run/nginx.pid ] && kill "$(cat host/run/nginx.pid)" 2>/dev/null
[ -f host/run/fastcgi.pid ] && kill -- -"$(cat host/run/fastcgi.pid)" 2>/dev/null
rm -f host/run/nginx.pid host/run/fastcgi.pid
exit 0
