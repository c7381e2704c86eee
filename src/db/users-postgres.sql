-- The MES user and database, run as postgres:   psql -f users-postgres.sql
SELECT 'CREATE ROLE mes_user LOGIN PASSWORD ''<password>''' WHERE NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = 'mes_user')\gexec
SELECT 'CREATE DATABASE "mes-data" OWNER mes_user' WHERE NOT EXISTS (SELECT 1 FROM pg_database WHERE datname = 'mes-data')\gexec
