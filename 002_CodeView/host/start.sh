#!/bin/bash
# Starts the stand-in document server and the CodeView site: nginx on 127.0.0.1:PORT (default 8080)
# hands requests to mono-fastcgi-server4 on 127.0.0.1:PORT+1, which serves SITE (default ../src).
# The stand-in listens on the port of the Server setting in SITE's Web.config.
# Runs until stopped (Ctrl-C or SIGTERM), and stops everything it started.
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${1:-8080}
site=$(cd "${2:-$here/../src}" && pwd)
run=$(mktemp -d)
trap 'kill $(jobs -p) 2>/dev/null; rm -rf "$run"' EXIT
mono "$here/../../stubs/DocsServer/bin/Debug/net48/DocsServer.exe" "$(sed -n 's|.*<value>127.0.0.1:\([0-9]*\)</value>.*|\1|p' "$site/Web.config")" &
fastcgi-mono-server4 --applications=/:"$site" --socket=tcp:127.0.0.1:$((port + 1)) &
sed "s|@PORT@|$port|; s|@FCGI@|$((port + 1))|; s|@RUN@|$run|" "$here/nginx.conf" > "$run/nginx.conf"
nginx -c "$run/nginx.conf" &
wait
