#!/usr/bin/env bash
# Starts PostgreSQL, which stands in for the shop's SQL Server, makes the login and database that
# src/Web.config names where they are missing, and loads the schema (safe to load again). Run as root.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
read -r version cluster port status _ < <(pg_lsclusters -h | head -n 1)
[ "$status" = online ] || pg_ctlcluster "$version" "$cluster" start
admin() { runuser -u postgres -- psql -qtA -c "$1"; }
[ "$(admin "SELECT 1 FROM pg_roles WHERE rolname = 'shopaid'")" = 1 ] || admin "CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'"
[ "$(admin "SELECT 1 FROM pg_database WHERE datname = 'shopaid'")" = 1 ] || admin "CREATE DATABASE shopaid OWNER shopaid"
PGPASSWORD=shopaid PGOPTIONS='-c client_min_messages=warning' \
    psql -q -h 127.0.0.1 -p "$port" -U shopaid -d shopaid -v ON_ERROR_STOP=1 -f "$top/src/App_Data/Shopaid.sql"
