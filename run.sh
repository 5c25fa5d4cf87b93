#!/usr/bin/env bash
# Builds and serves the page: Mono's FastCGI server behind nginx on 127.0.0.1:$PORT (default 8080).
#   ./run.sh start   build, lay out the database (src/App_Data/PasswordManager.db) and start both
#   ./run.sh stop    stop both
#   ./run.sh reset   put the sample data back into the database
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
run="$root/run"
db="$root/src/App_Data/PasswordManager.db"
port=${PORT:-8080}

reset() { cat "$root/src/App_Data/schema.sql" "$root/stubs/sample-data.sql" | sqlite3 "$db"; }

stop() {
    [ -f "$run/nginx.pid" ] && kill "$(cat "$run/nginx.pid")" 2>/dev/null || true
    [ -f "$run/mono.pid" ] && kill "$(cat "$run/mono.pid")" 2>/dev/null || true
    rm -f "$run/nginx.pid" "$run/mono.pid" "$run/mono.sock"
}

start() {
    stop
    mkdir -p "$run"
    dotnet build "$root/src/App.vbproj" -nologo -v q
    [ -f "$db" ] || reset
    sqlite3 "$db" < "$root/src/App_Data/schema.sql"
    sed -e "s|@ROOT@|$root|g" -e "s|@PORT@|$port|g" -e "s|@USER@|$(id -un)|g" "$root/nginx.conf" > "$run/nginx.conf"
    MONO_IOMAP=all nohup fastcgi-mono-server4 /applications=/:"$root/src" /socket=unix:"$run/mono.sock" \
        /logfile="$run/mono.log" > "$run/mono.out" 2>&1 &
    echo $! > "$run/mono.pid"
    for _ in $(seq 100); do [ -S "$run/mono.sock" ] && break; sleep 0.1; done
    nginx -c "$run/nginx.conf" -p "$run"
    echo "serving http://127.0.0.1:$port/passwords/shared/default.aspx"
}

"${1:-start}"
