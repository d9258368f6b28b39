#!/bin/bash
# Installs what is missing, starts a scratch PostgreSQL with the schema, runs the tests under Xvfb.
set -e
cd "$(dirname "$0")/.."
packages="mono-devel libmono-system-windows-forms4.0-cil xvfb xauth"
dpkg -s $packages >/dev/null 2>&1 || { apt-get update; DEBIAN_FRONTEND=noninteractive apt-get install -y $packages; }
db=$(mktemp -d)
chown postgres "$db"
runuser -u postgres -- initdb -A trust -U postgres -D "$db/data" >/dev/null
runuser -u postgres -- pg_ctl -w -D "$db/data" -l "$db/log" -o "-c listen_addresses=localhost -k $db" start
trap 'runuser -u postgres -- pg_ctl -D "$db/data" -m fast stop; rm -rf "$db"' EXIT
psql -q -h localhost -U postgres -f src/Customers.sql
xvfb-run -a dotnet test tests
