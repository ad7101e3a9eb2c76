-- Rows for the Ajuste screen (adjustment of a physical count, Ajuste_Edit's second option): the warehouse of adjustments
-- and the adjustment movements marked for it (flag_ajuste 'S').
INSERT INTO mb_demo.almacen (idalmacen, almacen, abreviado, codigo_almacen, idempresa, idsucursal, flag_ajuste) VALUES
    (90, 'ALMACEN DE AJUSTES', 'AJUSTES', '90', 1, 1, 'S') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.almacen_empresa (idalmacen, idempresa) SELECT 90, 1 WHERE NOT EXISTS (SELECT 1 FROM mb_demo.almacen_empresa WHERE idalmacen = 90);
INSERT INTO mb_demo.almacen_movimiento_almacen (idalmacen, idmovimiento) SELECT 90, m.idmovimiento FROM mb_demo.almacen_movimiento m
    WHERE NOT EXISTS (SELECT 1 FROM mb_demo.almacen_movimiento_almacen x WHERE x.idalmacen = 90);
UPDATE mb_demo.almacen_movimiento SET flag_ajuste = 'S' WHERE idmovimiento IN (5, 6);
