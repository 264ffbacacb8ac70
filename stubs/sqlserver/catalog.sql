-- Stand-in for SQL Server (see tds_server.py): the part of SQL Server's catalog that SQLDataSchema
-- reads, made for each session as temporary views and functions over PostgreSQL's own catalog.
-- tds_server.py turns INFORMATION_SCHEMA.X and sys.x into pg_temp.information_schema_x and
-- pg_temp.sys_x, and OBJECT_ID and COLUMNPROPERTY into the functions below. Types carry SQL
-- Server's names, and only the database's own tables and views are listed (not PostgreSQL's
-- catalogs, nor these temporary views).
CREATE TEMP VIEW sys_databases AS
  SELECT datname::text AS name, CASE WHEN datistemplate OR datname = 'postgres' THEN 1 ELSE oid::int END AS database_id
  FROM pg_database;
CREATE TEMP VIEW sys_columns AS
  SELECT attrelid::int AS object_id, attnum::int AS column_id, attname::text AS name
  FROM pg_attribute WHERE attnum > 0 AND NOT attisdropped;
CREATE TEMP VIEW sys_indexes AS
  SELECT i.indrelid::int AS object_id, i.indexrelid::int AS index_id, c.relname::text AS name, i.indisunique AS is_unique
  FROM pg_index i JOIN pg_class c ON c.oid = i.indexrelid;
CREATE TEMP VIEW sys_index_columns AS
  SELECT i.indrelid::int AS object_id, i.indexrelid::int AS index_id, k.attnum::int AS column_id
  FROM pg_index i CROSS JOIN unnest(i.indkey) AS k(attnum) WHERE k.attnum > 0;
CREATE TEMP VIEW sys_extended_properties AS
  SELECT 'MS_Description'::text AS name, objoid::int AS major_id, objsubid AS minor_id, description AS value
  FROM pg_description WHERE classoid = 'pg_class'::regclass;
CREATE TEMP VIEW information_schema_tables AS
  SELECT table_schema::text, table_name::text, table_type::text FROM information_schema.tables
  WHERE table_schema NOT LIKE 'pg\_%' AND table_schema <> 'information_schema';
CREATE TEMP VIEW information_schema_views AS
  SELECT table_schema::text, table_name::text FROM information_schema.views
  WHERE table_schema NOT LIKE 'pg\_%' AND table_schema <> 'information_schema';
CREATE TEMP VIEW information_schema_table_constraints AS
  SELECT constraint_schema::text, constraint_name::text, table_schema::text, table_name::text, constraint_type::text
  FROM information_schema.table_constraints;
CREATE TEMP VIEW information_schema_key_column_usage AS
  SELECT constraint_schema::text, constraint_name::text, table_schema::text, table_name::text, column_name::text,
         ordinal_position::int
  FROM information_schema.key_column_usage;
CREATE TEMP VIEW information_schema_referential_constraints AS
  SELECT constraint_schema::text, constraint_name::text, unique_constraint_schema::text, unique_constraint_name::text
  FROM information_schema.referential_constraints;
CREATE TEMP VIEW information_schema_columns AS
  SELECT table_schema::text, table_name::text, column_name::text, ordinal_position::int,
         CASE udt_name WHEN 'int2' THEN 'smallint' WHEN 'int4' THEN 'int' WHEN 'int8' THEN 'bigint'
           WHEN 'numeric' THEN 'decimal' WHEN 'float4' THEN 'real' WHEN 'float8' THEN 'float' WHEN 'bool' THEN 'bit'
           WHEN 'bpchar' THEN 'char' WHEN 'timestamp' THEN 'datetime2' WHEN 'timestamptz' THEN 'datetimeoffset'
           WHEN 'bytea' THEN 'varbinary' WHEN 'uuid' THEN 'uniqueidentifier' ELSE udt_name::text END AS data_type,
         character_maximum_length::int,
         (CASE udt_name WHEN 'int2' THEN 5 WHEN 'int4' THEN 10 WHEN 'int8' THEN 19 WHEN 'float4' THEN 24
           WHEN 'float8' THEN 53 ELSE numeric_precision END)::smallint AS numeric_precision,
         numeric_scale::int, collation_name::text, column_default::text, is_nullable::text
  FROM information_schema.columns WHERE table_schema NOT LIKE 'pg\_%' AND table_schema <> 'information_schema';
-- OBJECT_ID('[schema].[name]'): the object's id, NULL where there is none.
CREATE FUNCTION pg_temp.object_id(name text) RETURNS int LANGUAGE sql STABLE AS
  $$ SELECT to_regclass(replace(replace(name, '[', '"'), ']', '"'))::oid::int $$;
-- COLUMNPROPERTY(id, column, 'IsIdentity'): 1 for an identity column, else 0; NULL for other properties.
CREATE FUNCTION pg_temp.columnproperty(id int, column_name text, property text) RETURNS int LANGUAGE sql STABLE AS
  $$ SELECT CASE WHEN lower(property) = 'isidentity' THEN
       (SELECT (attidentity <> '')::int FROM pg_attribute WHERE attrelid = id AND attname = column_name) END $$;
