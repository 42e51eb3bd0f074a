#!/usr/bin/env bash
# Starts the database (db.sh), builds, and serves src/ with fastcgi-mono-server4 behind nginx
# (nginx.conf beside this file), then prints the page's address. Run as root; safe to run again.
set -e
here=$(cd "$(dirname "$0")" && pwd)
top=$(dirname "$here")
bash "$here/db.sh"
dotnet build "$top/src" -nologo -v q
mkdir -p "$here/run"
if ! pgrep -f 'fastcgi-mono-server4.exe' > /dev/null; then
    MONO_IOMAP=all setsid fastcgi-mono-server4 /applications=/:"$top/src/" /socket=tcp:127.0.0.1:9000 \
        > "$here/run/fastcgi.log" 2>&1 < /dev/null &
fi
for _ in $(seq 60); do (: < /dev/tcp/127.0.0.1/9000) 2> /dev/null && break; sleep 1; done
if ! { [ -f "$here/run/nginx.pid" ] && kill -0 "$(cat "$here/run/nginx.pid")" 2> /dev/null; }; then
    nginx -p "$top/" -c host/nginx.conf
fi
echo "http://127.0.0.1:8080/ShowLordaTor.aspx"
