#!/usr/bin/env bash
# Builds the program and starts it: the replacement help desk service (stubs/), fastcgi-mono-server4 on the
# site folder src/ and nginx on 127.0.0.1:$PORT (8080 by default). Ctrl+C stops all it started.
set -e
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-9000}
dotnet build stubs/HelpDeskService.vbproj -nologo -v:q
run=$(mktemp -d)
trap 'kill $(jobs -p) 2>/dev/null; wait; rm -rf "$run"' EXIT
trap exit INT TERM
mono stubs/bin/HelpDeskService.exe src/web.config stubs/HelpDeskData.xml &
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:$FASTCGI_PORT &
sed -e "s|@RUN@|$run|g; s|@PORT@|$PORT|; s|@FASTCGI_PORT@|$FASTCGI_PORT|; s|@SITE@|$PWD/src|" nginx.conf > "$run/nginx.conf"
nginx -c "$run/nginx.conf" &
echo "Open http://127.0.0.1:$PORT/SwiftRequest.aspx"
wait -n
