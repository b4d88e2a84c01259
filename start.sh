#!/bin/bash
# Builds the site and serves it on http://127.0.0.1:8080 until stopped.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj -nologo -v quiet
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 &
fastcgi=$!
nginx -p "$PWD/" -c nginx.conf -e stderr &
nginx=$!
trap 'kill $fastcgi $nginx 2>/dev/null' EXIT INT TERM
wait -n
