#!/usr/bin/env bash
# Starts the local PostgreSQL that stands in for the host's SQL Server, gives it the login of the
# default connection setting (user and password shopaid) and creates the database shopaid afresh
# from shopaid.sql. Run as root.
set -euo pipefail
cd "$(dirname "$0")"
service postgresql start
until runuser -u postgres -- pg_isready -q; do sleep 1; done
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'SQL'
DO $$ BEGIN
    IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid') THEN
        CREATE ROLE shopaid LOGIN PASSWORD 'shopaid';
    END IF;
END $$;
SET client_min_messages = warning;
DROP DATABASE IF EXISTS shopaid WITH (FORCE);
CREATE DATABASE shopaid OWNER shopaid;
SQL
PGPASSWORD=shopaid psql -q -v ON_ERROR_STOP=1 -h localhost -U shopaid -d shopaid -f shopaid.sql
echo "database shopaid ready"
