#!/usr/bin/env bash
# Inicia o PostgreSQL e (re)cria o banco escola a partir de src/Banco.sql
set -e
cd "$(dirname "$0")"
pg_ctlcluster 15 main status >/dev/null || pg_ctlcluster 15 main start
su postgres -c "psql -q -v ON_ERROR_STOP=1 -c \"ALTER USER postgres PASSWORD 'postgres'\" -c 'DROP DATABASE IF EXISTS escola WITH (FORCE)' -c 'CREATE DATABASE escola'"
su postgres -c "psql -q -v ON_ERROR_STOP=1 -d escola" < src/Banco.sql
