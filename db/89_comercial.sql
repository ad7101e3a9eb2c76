-- Commercial rows the screens need: the e-commerce channels web orders come from (RsCampaniaEdit lists them),
-- the order's "TRF de" interface (PedidosEdit stores it), and the web branch (idtipo_sucursal 9) with its warehouse "on web",
-- from which FacturarPedidos / FacturarPedidosLinio invoice the web orders.
CREATE TABLE IF NOT EXISTS mb_demo.ecommerce (idecommerce int PRIMARY KEY, ecommerce varchar(100), codigo_estado varchar(2) DEFAULT '01');
INSERT INTO mb_demo.ecommerce (idecommerce, ecommerce) VALUES (1, 'TIENDA VIRTUAL'), (2, 'LINIO') ON CONFLICT DO NOTHING;

ALTER TABLE mb_demo.pedido ADD COLUMN IF NOT EXISTS idinterface_pedido int DEFAULT 0;

INSERT INTO mb_demo.almacen (idalmacen, almacen, abreviado, codigo_almacen, idempresa, idsucursal, flag_ecommerce) VALUES
    (91, 'ALMACEN ON WEB', 'WEB', '91', 1, 2, 'S') ON CONFLICT DO NOTHING;
-- A customer's order (PedidosEdit) lists these warehouses, and its TRF de puts in Almacén the distribution centre's warehouse
-- named by sys_parametro_net; that one is listed too, so Almacén shows it.
UPDATE mb_demo.almacen SET flag_ecommerce = 'S'
    WHERE idalmacen IN (SELECT CAST(valor AS int) FROM mb_demo.sys_parametro_net WHERE nombre LIKE 'ALMACEN CENTRO DE DISTRIBUCION%');
INSERT INTO mb_demo.almacen_empresa (idalmacen, idempresa) SELECT 91, 1 WHERE NOT EXISTS (SELECT 1 FROM mb_demo.almacen_empresa WHERE idalmacen = 91);
INSERT INTO mb_demo.almacen_movimiento_almacen (idalmacen, idmovimiento) SELECT 91, m.idmovimiento FROM mb_demo.almacen_movimiento m
    WHERE NOT EXISTS (SELECT 1 FROM mb_demo.almacen_movimiento_almacen x WHERE x.idalmacen = 91);
INSERT INTO mb_demo.m_sucursales (idsucursal, sucursal, abreviado, nombre_tienda, direccion1, idempresa, idalmacen, idcanal, idlista, idprecio, centro_costo,
    codigo_marca, idtipo_sucursal, tipo_sucursal, codigo_punto_emision, fecha_inicio, codigo_estado) VALUES
    (2, 'TIENDA ON WEB', 'WEB', 'TIENDA ON WEB', 'AV. PRINCIPAL 123, LIMA', 1, 91, 3, 1, 1, '0102', 1, 9, 9, 2, '2020-01-01', '01') ON CONFLICT DO NOTHING;
SELECT setval(pg_get_serial_sequence('mb_demo.m_sucursales', 'idsucursal'), GREATEST(2, (SELECT MAX(idsucursal) FROM mb_demo.m_sucursales)));
-- The web branch's own series, which FacturarPedidos offers for the documents and the exit guide of its warehouse.
INSERT INTO mb_demo.documento_serie (codigo_documento, numero_serie, serie, idsucursal, idempresa, numero_actual, numero_items, abreviado, flag_predeterminado, tipo_impresion, codigo_estado) VALUES
    ('001', 2, 'F002', 2, 1, 0, 30, 'FAC', 'S', 'A4', '01'), ('002', 2, 'B002', 2, 1, 0, 30, 'BOL', 'S', 'A4', '01'),
    ('005', 2, 'T002', 2, 1, 0, 30, 'GR', 'S', 'A4', '01') ON CONFLICT DO NOTHING;
-- The Tortevex customer (774, the id its import and settlement screens name) and its stores: each store's code in the
-- Tortevex files (sucursal_tortevex) and the warehouse that holds its stock (0: none).
ALTER TABLE mb_demo.persona_local ADD COLUMN IF NOT EXISTS codigo varchar(20), ADD COLUMN IF NOT EXISTS idalmacen int DEFAULT 0;
INSERT INTO mb_demo.persona (idpersona, persona, tipo_identidad, numero_identidad, direccion, flag_pnatural, flag_multiple, codigo_forpag) VALUES
    (774, 'TORTEVEX S.A.', '01', '20100070970', 'AV. PETIT THOUARS 4350, MIRAFLORES', 'N', 'N', '003') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.persona_tipo (idpersona, tipo) VALUES (774, 1) ON CONFLICT DO NOTHING;
-- Its seller, whom the Ecuador sale takes with the customer (with none, Grabar Venta stopped on CInt("")).
INSERT INTO mb_demo.persona_vendedor (idpersona, idvendedor) VALUES (774, 1) ON CONFLICT DO NOTHING;
-- Each store has its place as the customers' screen (Clientes) stores it: district by ubigeo, zone and transport agency.
INSERT INTO mb_demo.persona_local (idpersona, secuencia, agencia, direccion, codigo, idalmacen, departamento, provincia, distrito, zona, idagencia, idzona, ubigeo) VALUES
    (774, 1, 'TORTEVEX SAN ISIDRO', 'AV. JAVIER PRADO 2000, SAN ISIDRO', '001', 2, 'LIMA', 'LIMA', 'SAN ISIDRO', 'LIMA SUR', '1', '2', '150131'),
    (774, 2, 'TORTEVEX MIRAFLORES', 'AV. LARCO 500, MIRAFLORES', '002', 0, 'LIMA', 'LIMA', 'MIRAFLORES', 'LIMA SUR', '1', '2', '150122') ON CONFLICT DO NOTHING;
-- The demo customer (CLIENTE DEMO S.A.C., 15) has the delivery place and the price list (wholesale channel, distributor price) that a
-- wholesale order (PedidosEdit) requires: with none it stopped at Dir. Entrega, and its lines found no list.
INSERT INTO mb_demo.persona_local (idpersona, secuencia, agencia, direccion, departamento, provincia, distrito, zona, idagencia, idzona, ubigeo) VALUES
    (15, 1, 'CLIENTE DEMO SAN ISIDRO', 'AV. JAVIER PRADO 1234, SAN ISIDRO', 'LIMA', 'LIMA', 'SAN ISIDRO', 'LIMA SUR', '1', '2', '150131') ON CONFLICT DO NOTHING;
-- The other seeded customers (TORTEVEX S.A., 774, and CLIENTES VARIOS, 1) take theirs as it does.
INSERT INTO mb_demo.persona_canal (idpersona, idcanal, idlista, idprecio) SELECT p.idpersona, 1, 1, 2 FROM (VALUES (15), (774), (1)) p (idpersona)
    WHERE NOT EXISTS (SELECT 1 FROM mb_demo.persona_canal c WHERE c.idpersona = p.idpersona);
