#!/bin/bash
# Builds the site and serves it at http://127.0.0.1:8080/WebForm1.aspx; "bash site.sh test" runs the tests against it, then stops it.
cd "$(dirname "$0")" && dotnet build src || exit 1
trap 'kill $(jobs -p)' EXIT
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 &
nginx -p "$PWD" -c nginx.conf &
[ "$1" = test ] || wait
for i in {1..60}; do curl -sfo /dev/null http://127.0.0.1:8080/WebForm1.aspx && break; sleep 1; done
dotnet test tests
