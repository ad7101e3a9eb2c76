-- The SQL Server catalogs (databases) that the program names, as PostgreSQL schemas.
-- A connection's Initial Catalog (or USE) puts its schema first on the search_path, then public.
CREATE SCHEMA IF NOT EXISTS mb_demo;              -- the program's main catalog (General.Conexion, Case Else)
CREATE SCHEMA IF NOT EXISTS mb;
CREATE SCHEMA IF NOT EXISTS soluflex_faro;
CREATE SCHEMA IF NOT EXISTS soluflex_demo;
CREATE SCHEMA IF NOT EXISTS torberio_cpe;         -- electronic documents (SPM)
CREATE SCHEMA IF NOT EXISTS torberio_faro;
CREATE SCHEMA IF NOT EXISTS torberio_queue;
CREATE SCHEMA IF NOT EXISTS torberio_velnonor;
CREATE SCHEMA IF NOT EXISTS torberio_velnonor_local;
CREATE SCHEMA IF NOT EXISTS torberio_velnonor_reporting;
CREATE SCHEMA IF NOT EXISTS empresa_db;
CREATE SCHEMA IF NOT EXISTS contabilidad;
CREATE SCHEMA IF NOT EXISTS capacitacion;
