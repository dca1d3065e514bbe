#!/usr/bin/env bash
# Fennoren PO Transaction on this machine, run as root:
#   bash run.sh start   installs what is needed, starts PostgreSQL, loads the database, builds, and
#                       serves the site at http://127.0.0.1:8088/shopaid/ through Apache with mod_mono
#   bash run.sh test    the same, then runs the tests
set -euo pipefail
cd "$(dirname "$0")"

packages="mono-devel libgdiplus postgresql apache2 libapache2-mod-mono mono-apache-server4"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y $packages
fi
# A server that ended without shutting down leaves its socket's lock file, which can stop the start.
if ! pg_ctlcluster 15 main status >/dev/null 2>&1; then
    rm -f /var/run/postgresql/.s.PGSQL.5432.lock
    pg_ctlcluster 15 main start
fi
bash db/load.sh
dotnet build tests/FennorenPOTransaction.Tests

# Apache's workers run as www-data, so the site is served from a copy that they can read.
# The server is stopped by its command line: its pid file may be left from a server that is gone.
pkill -f host/shopaid.conf && sleep 2 || true
pkill -f mod_mono_server_shopaid || true
rm -f /run/shopaid-httpd.pid
rm -rf /srv/shopaid
mkdir -p /srv/shopaid
cp -r src/ShowPO4Calveren.aspx src/Web.config src/bin src/logo /srv/shopaid/
chmod -R a+rX /srv/shopaid
apache2 -f "$PWD/host/shopaid.conf" -k start
echo "Serving http://127.0.0.1:8088/shopaid/"

if [ "${1:-start}" = test ]; then
    dotnet test tests/FennorenPOTransaction.Tests --no-build
fi
