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
pg_ctlcluster 15 main start 2>/dev/null || pg_ctlcluster 15 main status >/dev/null
bash db/load.sh
dotnet build tests/FennorenPOTransaction.Tests

# Apache's workers run as www-data, so the site is served from a copy that they can read.
apache2 -f "$PWD/host/shopaid.conf" -k stop >/dev/null 2>&1 && sleep 2 || true
pkill -f mod_mono_server_shopaid || true
rm -rf /srv/shopaid
mkdir -p /srv/shopaid
cp -r src/ShowPO4Calveren.aspx src/Web.config src/bin src/logo /srv/shopaid/
chmod -R a+rX /srv/shopaid
apache2 -f "$PWD/host/shopaid.conf" -k start
echo "Serving http://127.0.0.1:8088/shopaid/"

if [ "${1:-start}" = test ]; then
    dotnet test tests/FennorenPOTransaction.Tests --no-build
fi
