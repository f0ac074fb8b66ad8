#!/usr/bin/env bash
# Starts PostgreSQL 15, (re)creates the database cs_cardapio (and the replication target cs_replica)
# with the login erp/erp, loads schema.sql and creates 002's stored functions and procedures.
set -eu
cd "$(dirname "$0")/.."
pg_ctlcluster 15 main start 2>/dev/null || true
for i in $(seq 30); do pg_isready -q -h 127.0.0.1 -p 5432 && break; sleep 1; done
psql_su() { su postgres -c "psql -v ON_ERROR_STOP=1 -q $*"; }
psql_su "-c \"DO \\\$\\\$BEGIN IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname='erp') THEN CREATE ROLE erp LOGIN SUPERUSER PASSWORD 'erp'; END IF; END\\\$\\\$\""
for db in cs_cardapio cs_replica; do
  psql_su "-c 'DROP DATABASE IF EXISTS $db WITH (FORCE)'"
  psql_su "-c 'CREATE DATABASE $db OWNER erp'"
done
PGPASSWORD=erp psql -v ON_ERROR_STOP=1 -q -h 127.0.0.1 -U erp -d cs_cardapio -f database/schema.sql
# Replication target (008 csReplicacaoDados): the same tables; the service signs in as postgres, then as
# maxrpl, both with the system password maxSTD.CS_SENHA (erp).
PGPASSWORD=erp psql -v ON_ERROR_STOP=1 -q -h 127.0.0.1 -U erp -d cs_replica -f database/schema.sql
psql_su "-c \"ALTER ROLE postgres PASSWORD 'erp'\""
psql_su "-c \"DO \\\$\\\$BEGIN IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname='maxrpl') THEN CREATE ROLE maxrpl LOGIN SUPERUSER PASSWORD 'erp'; END IF; END\\\$\\\$\""
exe=002_maxDataBase/example/bin/Release/net48/maxDataBaseExample.exe
dotnet build -c Release 002_maxDataBase/example/maxDataBaseExample.vbproj -v q -nologo >/dev/null
mono "$exe"
