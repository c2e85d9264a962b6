#!/usr/bin/env bash
# Builds the site and the sign-in stand-in, then starts MariaDB (when it is not running),
# fastcgi-mono-server4 and nginx at http://127.0.0.1:8080/. The process ids go to .run/pids.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj
dotnet build stubs/SignIn/SignIn.vbproj
cp stubs/SignIn/bin/SignIn.dll stubs/SignIn/SignIn.ashx.compiled src/bin/
mkdir -p .run/tmp
: > .run/pids

if ! mariadb-admin ping >/dev/null 2>&1; then
    mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
    setsid mariadbd --user=mysql >.run/mariadb.log 2>&1 < /dev/null &
    echo $! >> .run/pids
    timeout 60 bash -c 'until mariadb-admin ping >/dev/null 2>&1; do sleep 1; done'
fi
mariadb -e "CREATE DATABASE IF NOT EXISTS dialysis;
    CREATE USER IF NOT EXISTS 'dialysis'@'localhost' IDENTIFIED BY 'dialysis';
    GRANT ALL ON dialysis.* TO 'dialysis'@'localhost';"
mariadb dialysis < src/App_Data/Schema.sql

setsid fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 >.run/fastcgi.log 2>&1 < /dev/null &
echo $! >> .run/pids
setsid nginx -p "$PWD/.run/" -c "$PWD/nginx.conf" >.run/nginx.log 2>&1 < /dev/null &
echo $! >> .run/pids
timeout 120 bash -c 'until curl -sf -o /dev/null http://127.0.0.1:8080/Dialysis/AppointmentDetails.aspx; do sleep 1; done'
echo "Site started at http://127.0.0.1:8080/"
