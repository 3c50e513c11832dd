#!/bin/bash
# Builds the site, makes its database and serves it at http://127.0.0.1:8080/ until stopped;
# "./run.sh test" runs the tests against it instead, then stops what it started.
set -e
cd "$(dirname "$0")"
dotnet build src
rm -f src/App_Data/Travel.db
sqlite3 src/App_Data/Travel.db < src/App_Data/Travel.sql
trap 'kill $(jobs -p) 2>/dev/null; true' EXIT
(cd src && exec fastcgi-mono-server4 /applications=/:. /socket=tcp:127.0.0.1:9000) &
nginx -p "$PWD" -c nginx.conf &
if [ "$1" != test ]; then wait; exit; fi
for i in $(seq 60); do
    curl -sf -o /dev/null http://127.0.0.1:8080/admin/CompanyTermsDictionarygrid.aspx && break
    sleep 2
done
dotnet test tests
