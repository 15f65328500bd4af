#!/usr/bin/env bash
# The README's test command: installs what is missing (Debian's packages), starts PostgreSQL, loads
# the schema into the program's database and into the tests' own, builds, and runs the tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
if [ "$(id -u)" = 0 ]; then sudo=""; as_postgres="runuser -u postgres --"; else sudo="sudo"; as_postgres="sudo -u postgres"; fi
missing=""
for package in mono-complete xvfb xauth postgresql fonts-ipafont-gothic; do
    dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    $sudo apt-get update
    DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y $missing
fi
# A server killed with its session leaves its socket lock; with no server answering, that lock is stale.
$as_postgres pg_isready -q || $sudo rm -f /var/run/postgresql/.s.PGSQL.*.lock
$sudo service postgresql start
until $as_postgres pg_isready -q; do sleep 1; done
export PGOPTIONS=--client-min-messages=warning PGPASSWORD=h8402ne
$as_postgres psql -qc "DO \$\$ BEGIN IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'h8402ne') THEN CREATE ROLE h8402ne LOGIN PASSWORD 'h8402ne'; END IF; END \$\$"
for database in h8402ne h8402ne_test; do
    $as_postgres psql -tAc "SELECT 1 FROM pg_database WHERE datname = '$database'" | grep -q 1 || $as_postgres createdb -O h8402ne "$database"
    psql -q -h localhost -U h8402ne -d "$database" -v ON_ERROR_STOP=1 -f src/H8402NE.sql
done
dotnet build tests -nologo -v quiet
export MONO_IOMAP=all
log=$(mktemp)
xvfb-run -a mono tests/bin/Debug/net48/xunit.console.exe tests/bin/Debug/net48/H8402NE.Tests.dll -parallel none | tee "$log"
awk -F'[:,] *' '/Total:/ { print "tests: " $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed" }' "$log"
