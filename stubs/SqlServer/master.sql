-- Stands in for SQL Server's master database: the system lists the programs read
-- (master..sysdatabases, and sysobjects of the database in use), as views over MariaDB's own.
CREATE DATABASE IF NOT EXISTS master;
USE master;

CREATE OR REPLACE VIEW sysdatabases AS
  SELECT SCHEMA_NAME AS name, 0 AS dbid
  FROM information_schema.SCHEMATA
  WHERE SCHEMA_NAME NOT IN ('information_schema', 'mysql', 'performance_schema', 'sys');

-- type U = user table, V = view, P = procedure; category 2 would mark replication tables.
CREATE OR REPLACE VIEW sysobjects AS
  SELECT TABLE_NAME AS name, CASE TABLE_TYPE WHEN 'VIEW' THEN 'V' ELSE 'U' END AS type, 0 AS category
  FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE()
  UNION ALL
  SELECT ROUTINE_NAME, CASE ROUTINE_TYPE WHEN 'PROCEDURE' THEN 'P' ELSE 'FN' END, 0
  FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = DATABASE();
