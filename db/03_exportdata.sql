-- Catalog torberio_faro: the tables that 006's ExportData screen reads and writes with its own SQL
-- (the export kinds, the statements to export per kind, the stores and the log of files sent).
CREATE TABLE torberio_faro.EXPORT_DATA_TIPO (
  TIPO varchar(50) PRIMARY KEY, ABREVIATURA varchar(1), ESTADO varchar(1) DEFAULT 'S'
);
INSERT INTO torberio_faro.EXPORT_DATA_TIPO (TIPO, ABREVIATURA, ESTADO) VALUES
  ('APERTURA', 'A', 'S'), ('DIARIO', 'D', 'S'), ('TIPO_CAMBIO', 'T', 'S'), ('MOTORES', 'M', 'S');

-- SENTENCIA is run as it is (with @idSucursal replaced) and its rows written to TABLA.txt.
CREATE TABLE torberio_faro.EXPORT_DATA_TABLAS (
  TABLA varchar(100) PRIMARY KEY, SENTENCIA text NOT NULL, CODIGO_ESTADO varchar(2) DEFAULT '01',
  FLAG_APERTURA varchar(1) DEFAULT 'N', FLAG_DIARIO varchar(1) DEFAULT 'N', FLAG_TIPO_CAMBIO varchar(1) DEFAULT 'N',
  FLAG_MOTORES varchar(1) DEFAULT 'N'
);
INSERT INTO torberio_faro.EXPORT_DATA_TABLAS (TABLA, SENTENCIA, CODIGO_ESTADO, FLAG_APERTURA, FLAG_DIARIO) VALUES
  ('IPTIENDAS', 'SELECT IDSUCURSAL, TIENDA, IP FROM IPTIENDAS WITH (NOLOCK) WHERE IDSUCURSAL <> @idSucursal', '01', 'S', 'S'),
  ('EXPORT_DATA_TIPO', 'SELECT TIPO, ABREVIATURA FROM EXPORT_DATA_TIPO', '01', 'S', 'N');

CREATE TABLE torberio_faro.IPTIENDAS (
  IDSUCURSAL int PRIMARY KEY, TIENDA varchar(100), IP varchar(50), ENVIOS_INFORMACION varchar(2)
);
INSERT INTO torberio_faro.IPTIENDAS (IDSUCURSAL, TIENDA, IP, ENVIOS_INFORMACION) VALUES (1, 'TIENDA PRINCIPAL', '127.0.0.1', 'NO');

-- One row per file sent: INSERT ... VALUES (@fecha, @archivo, 'S').
CREATE TABLE torberio_faro.EXPORT_DATA_FECHAS_ARCHIVOS (
  FECHA varchar(8) NOT NULL, ARCHIVO varchar(250) NOT NULL, ESTADO varchar(1)
);
