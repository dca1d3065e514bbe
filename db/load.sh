#!/usr/bin/env bash
# Loads the shop's database into the PostgreSQL running on this machine: the role and the database
# that the site's Web.config names, then the schema, procedures and sample data of shopaid.sql.
set -euo pipefail
cd "$(dirname "$0")"
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'SQL'
SELECT 'CREATE ROLE shopaid LOGIN PASSWORD ''shopaid''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid') \gexec
SELECT 'CREATE DATABASE shopaid OWNER shopaid' WHERE NOT EXISTS (SELECT FROM pg_database WHERE datname = 'shopaid') \gexec
SQL
PGPASSWORD=shopaid psql -q -v ON_ERROR_STOP=1 -h localhost -U shopaid -d shopaid -f shopaid.sql
