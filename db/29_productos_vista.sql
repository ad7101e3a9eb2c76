-- PRODUCTOS: the products under the name and columns that given SQL of 006 uses
-- (ComprasPorFamilia, BuscarDocumentosVentas): idcategoria, idlinea, idsublinea.
CREATE VIEW mb_demo.productos AS
  SELECT p.*, p.codigo_categoria AS idcategoria, p.codigo_linea AS idlinea, p.codigo_sublinea AS idsublinea
  FROM mb_demo.producto p;

-- The product finder's query (the kinds of search of db/15_busquedas_mas.sql that list products): stock, unit cost
-- and season of each active product (a missing second name or parent is empty). The unit cost, in soles and in dollars, is the
-- weighted average of the product's entries with a cost (costo_movimiento is the line's total), as Kardex_BL.Costo takes it.
CREATE OR REPLACE VIEW mb_demo.busqueda_producto AS
    SELECT a.codigo_producto, a.producto, CAST(COALESCE(a.producto2, '') AS varchar(250)) AS producto2, a.abreviado, a.codigo_unimed, a.codigo_unimed AS und, u.codigo_tributario AS codigo_unimed_sunat, CAST(COALESCE(a.codigo_padre, '') AS varchar(30)) AS codigo_padre, a.codigo_marca, COALESCE(a.codigo_amarre, '') AS codigo_amarre, a.codigo_barras, a.codigo_barras AS codigogs1, a.idcategoria, a.idlinea, a.idsublinea, a.precio, a.flag_inafecto, a.flag_icbper, a.flag_no_kardex, a.flag_donacion, a.flag_padre, a.idpersona, COALESCE((SELECT SUM(s.saldo) FROM mb_demo.almacen_saldo s WHERE s.codigo_producto = a.codigo_producto), 0) AS stock, COALESCE((SELECT ROUND(SUM(d.costo_movimiento) / NULLIF(SUM(d.cantidad), 0), 6) FROM mb_demo.kardex k JOIN mb_demo.detalle_kardex d ON d.idkardex = k.idkardex WHERE k.codigo_estado <> '05' AND k.tipo_movimiento = 'E' AND d.codigo_producto = a.codigo_producto AND d.costo_movimiento > 0), 0) AS costo_unitario, COALESCE((SELECT ROUND(SUM(d.costo_movimientod) / NULLIF(SUM(d.cantidad), 0), 6) FROM mb_demo.kardex k JOIN mb_demo.detalle_kardex d ON d.idkardex = k.idkardex WHERE k.codigo_estado <> '05' AND k.tipo_movimiento = 'E' AND d.codigo_producto = a.codigo_producto AND d.costo_movimientod > 0), 0) AS costo_unitario_md, (SELECT MIN(pc.iditem) FROM mb_demo.producto_caracteristica pc JOIN mb_demo.caracteristica c ON c.idcaracteristica = pc.idcaracteristica AND c.identificador = 'TEMPORADAS' WHERE pc.codigo_producto = a.codigo_producto) AS temporadaiditem 
    FROM mb_demo.productos a LEFT JOIN mb_demo.unidad_medida u ON u.codigo_unimed = a.codigo_unimed WHERE a.codigo_estado = '01';

-- The point-of-sale product finder (PRODUCTOS_VENTAS, PRODUCTO_TODOS): the finder's product row with the public price
-- of the point-of-sale list, its discount ("Dscto"; flag_dscto: the product takes the promotions' discounts, all but donations and bags), offer ("En Oferta" SI/NO, "Oferta") and the purchase
-- type item (characteristic TIPO COMPRA) that the quick sale copies onto a new line.
CREATE OR REPLACE VIEW mb_demo.busqueda_producto_venta AS
    SELECT b.*, CASE WHEN b.flag_donacion = 'S' OR b.flag_icbper = 'S' THEN 'N' ELSE 'S' END AS flag_dscto, COALESCE(l.porc_descuento_publico, 0) AS dscto, CASE WHEN l.flag_precio_oferta = 'S' THEN 'SI' ELSE 'NO' END AS "En Oferta", COALESCE(l.precio_oferta, 0) AS oferta, COALESCE((SELECT CAST(MIN(pc.iditem) AS varchar(20)) FROM mb_demo.producto_caracteristica pc JOIN mb_demo.caracteristica c ON c.idcaracteristica = pc.idcaracteristica AND c.identificador = 'TIPO COMPRA' WHERE pc.codigo_producto = b.codigo_producto), '0') AS tipocompraiditem 
    FROM mb_demo.busqueda_producto b LEFT JOIN mb_demo.lista_precio_detalle l ON l.codigo_producto = b.codigo_producto AND l.idprecio = 1 AND l.idlista = (SELECT MIN(p.idlista) FROM mb_demo.lista_precio p WHERE p.flag_puntoventa = 'S');
