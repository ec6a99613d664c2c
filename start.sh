#!/usr/bin/env bash
# Builds the site and serves it at http://127.0.0.1:8080/EMR/EMRDashboard.aspx
# (fastcgi-mono-server4 on 127.0.0.1:9000 behind nginx) until it is stopped.
# With a command after it, serves the site only while that command runs, then exits with its status.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj
mkdir -p obj
fastcgi-mono-server4 /applications=/:"$PWD/src/" /socket=tcp:127.0.0.1:9000 &
fastcgi=$!
nginx -p "$PWD/" -c nginx.conf &
trap "kill $fastcgi $!; wait" EXIT
[ $# -gt 0 ] || { wait; exit; }
for i in $(seq 120); do
  curl -sf -o /dev/null http://127.0.0.1:8080/EMR/EMRDashboard.aspx && break
  sleep 1
done
"$@"
