#!/usr/bin/env bash
# Installs what the program and its tests need, starts PostgreSQL and, when they are missing,
# creates role admin, database fensalix and its tables. Run as root.
set -e
cd "$(dirname "$0")"
export DEBIAN_FRONTEND=noninteractive
apt-get update -q
apt-get install -y -q mono-devel libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil \
    libmono-system-management4.0-cil unixodbc odbc-postgresql postgresql xvfb xauth faketime \
    fonts-lohit-gujr
service postgresql start
as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -tA "$@"; }
until as_postgres -c 'select 1' >/dev/null 2>&1; do sleep 1; done
if [ -z "$(as_postgres -c "select 1 from pg_roles where rolname = 'admin'")" ]; then
    as_postgres -c "create role admin login password 'YOUR_PASSWORD'"
fi
if [ -z "$(as_postgres -c "select 1 from pg_database where datname = 'fensalix'")" ]; then
    as_postgres -c "create database fensalix owner admin"
    PGPASSWORD=YOUR_PASSWORD psql -v ON_ERROR_STOP=1 -q -h localhost -U admin -d fensalix -f schema.sql
fi
