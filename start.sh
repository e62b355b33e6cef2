#!/usr/bin/env bash
# Builds the site and serves src/ at http://127.0.0.1:8080/FAQ.aspx until stopped with Ctrl-C.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj
fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:9000 &
trap 'kill $!' EXIT
nginx -p "$PWD" -c nginx.conf -g 'daemon off;'
