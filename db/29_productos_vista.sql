-- PRODUCTOS: the products under the name and columns that given SQL of 006 uses
-- (ComprasPorFamilia, BuscarDocumentosVentas): idcategoria, idlinea, idsublinea.
CREATE VIEW mb_demo.productos AS
  SELECT p.*, p.codigo_categoria AS idcategoria, p.codigo_linea AS idlinea, p.codigo_sublinea AS idsublinea
  FROM mb_demo.producto p;
