-- More kinds of search of the generic finder (UC_Buscador_Nuevo, General.eBusqueda_Nuevo): one row each, with the
-- columns that the screens read from the finder's Tabla and name in its Filtro (given SQL over alias a).
-- Also the ubigeo catalog (country 0, department 1, province 2, district 3) that the place finders list.

CREATE TABLE IF NOT EXISTS mb_demo.ubigeo (
    codigo_ubigeo int PRIMARY KEY, codigo_ubigeo_real varchar(6), ubigeo varchar(100), codigo_pais int, tipo_ubigeo int, codigo_estado varchar(2) DEFAULT '01');
INSERT INTO mb_demo.ubigeo (codigo_ubigeo, codigo_ubigeo_real, ubigeo, codigo_pais, tipo_ubigeo) VALUES
    (167, '', 'PERU', 167, 0), (1040, '04', 'AREQUIPA', 167, 1), (1150, '15', 'LIMA', 167, 1),
    (2401, '0401', 'AREQUIPA', 167, 2), (2501, '1501', 'LIMA', 167, 2),
    (340101, '040101', 'AREQUIPA', 167, 3), (350101, '150101', 'LIMA', 167, 3), (350122, '150122', 'MIRAFLORES', 167, 3),
    (350131, '150131', 'SAN ISIDRO', 167, 3)
ON CONFLICT DO NOTHING;
-- The department 08 (CUSCO), whose provinces and districts Clientes > Datos Complementarios offers.
INSERT INTO mb_demo.ubigeo (codigo_ubigeo, codigo_ubigeo_real, ubigeo, codigo_pais, tipo_ubigeo) VALUES
    (1080, '08', 'CUSCO', 167, 1), (2801, '0801', 'CUSCO', 167, 2), (2813, '0813', 'URUBAMBA', 167, 2),
    (380101, '080101', 'CUSCO', 167, 3), (380104, '080104', 'SAN JERONIMO', 167, 3), (380105, '080105', 'SAN SEBASTIAN', 167, 3),
    (380108, '080108', 'WANCHAQ', 167, 3), (381301, '081301', 'URUBAMBA', 167, 3), (381306, '081306', 'OLLANTAYTAMBO', 167, 3)
ON CONFLICT DO NOTHING;

INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta) VALUES
    (4, 'codigo_vendedor', 'vendedor', 'Vendedores', 'SELECT a.codigo_vendedor, a.vendedor, a.vendedor AS persona, a.documento_identidad AS numero_identidad, NULLIF(a.idpersona, 0) AS idpersona, 1 AS tipo_persona, a.abreviado, a.direccion, a.telefono FROM vendedor a WHERE a.codigo_estado = ''01'''),
    (5047, 'codigo_vendedor', 'vendedor', 'Vendedores', 'SELECT a.codigo_vendedor, a.vendedor, a.documento_identidad, a.idpersona, a.abreviado FROM vendedor a WHERE a.codigo_estado = ''01'''),
    (5036, 'idpersona', 'persona', 'Clientes', 'SELECT * FROM busqueda_persona a'),
    (5037, 'idpersona', 'persona', 'Proveedores', 'SELECT p.idpersona, p.persona, p.numero_identidad, p.tipo_identidad, p.direccion, p.telefono, p.email1, p.codigo_forpag, p.flag_pnatural, p.idcalificacion, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona AND t.tipo = 2 WHERE p.codigo_estado = ''01'''),
    (5057, 'idpersona', 'persona', 'Personas', 'SELECT * FROM busqueda_persona a'),
    (5050, 'idpersona', 'persona', 'Auxiliares', 'SELECT p.idpersona, p.persona, p.numero_identidad, p.flag_multiple, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona WHERE p.codigo_estado = ''01'''),
    (5065, 'idpersona', 'persona', 'Personas', 'SELECT p.idpersona, p.persona, p.numero_identidad, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona WHERE p.codigo_estado = ''01'''),
    (30, 'codigo_producto', 'producto', 'Productos', 'SELECT * FROM busqueda_producto_venta a'),
    (5066, 'codigo_producto', 'producto', 'Productos', 'SELECT a.codigo_producto, a.producto, a.codigo_unimed, a.codigo_unimed AS "U.M.", a.codigo_padre, a.codigo_marca, a.precio, a.flag_inafecto, a.flag_icbper, a.flag_padre FROM productos a WHERE a.codigo_estado = ''01'''),
    (5048, 'centro_costo', 'descripcion', 'Centros de costo', 'SELECT a.idcc AS centro_costo, a.descripcion, a.anio, ''N'' AS flag_partida_obra FROM centro_costo a WHERE a.codigo_estado = ''01'''),
    (6, 'centro_costo', 'descripcion', 'Centros de costo', 'SELECT a.idcc AS centro_costo, a.descripcion, a.anio FROM centro_costo a WHERE a.codigo_estado = ''01'''),
    (5051, 'idsucursal', 'sucursal', 'Sucursales', 'SELECT a.idsucursal, a.sucursal, a.abreviado, a.idempresa, a.direccion1 AS direccion_sucursal, w.direccion AS direccion_almacen, a.codigo_punto_emision FROM m_sucursales a LEFT JOIN almacen w ON w.idalmacen = a.idalmacen WHERE a.codigo_estado = ''01'''),
    (5049, 'codigo_usuario', 'nombre', 'Usuarios', 'SELECT a.codigo_usuario, a.nombre, a.cargo, a.email FROM usuario a WHERE a.codigo_estado = ''01'''),
    (5030, 'codigo_usuario', 'nombre', 'Compradores', 'SELECT a.codigo_usuario, a.nombre, a.cargo FROM usuario a WHERE a.codigo_estado = ''01'''),
    (39, 'codigo_forpag', 'forma_pago', 'Formas de pago', 'SELECT a.codigo_forpag, a.forma_pago, a.nro_dias FROM forma_pago a WHERE a.codigo_estado = ''01'''),
    (5001, 'idcaracteristica', 'caracteristica', 'Características', 'SELECT a.idcaracteristica, a.caracteristica, a.identificador FROM caracteristica a WHERE a.codigo_estado = ''01'''),
    (5055, 'idcaracteristica', 'caracteristica', 'Características', 'SELECT a.idcaracteristica, a.caracteristica, a.identificador FROM caracteristica a WHERE a.codigo_estado = ''01'''),
    (5064, 'idcaracteristica', 'caracteristica', 'Características', 'SELECT a.idcaracteristica, a.caracteristica, a.identificador FROM caracteristica a WHERE a.codigo_estado = ''01'''),
    (5040, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5042, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5045, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5044, 'cuenta', 'descripcion', 'Cuentas contables', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel, a.flag_automatico, a.anexo_obligatorio, a.idtipoanexo, a.cc_obligatorio, a.fecven_obligatorio, a.flag_requiere_responsable, ''N'' AS flag_detraccion FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (16, 'cuenta', 'descripcion', 'Plan contable', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel, a.flag_automatico FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (5052, 'cuenta', 'descripcion', 'Plan contable', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (5038, 'cuenta', 'descripcion', 'Cuentas', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel, a.flag_automatico, a.anexo_obligatorio, a.idtipoanexo, a.cc_obligatorio, a.fecven_obligatorio FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (5039, 'partida', 'descripcion', 'Partidas', 'SELECT a.* FROM m_partidas a WHERE a.codigo_estado = ''01'''),
    (13, 'partida', 'descripcion', 'Partidas', 'SELECT a.* FROM m_partidas a WHERE a.codigo_estado = ''01'''),
    (15, 'codigo_concepto', 'descripcion', 'Conceptos', 'SELECT a.codigo_concepto, a.descripcion FROM concepto_contable a WHERE a.codigo_estado = ''01'''),
    (5054, 'codigo_concepto', 'descripcion', 'Conceptos', 'SELECT a.codigo_concepto, a.descripcion FROM concepto_contable a WHERE a.codigo_estado = ''01'''),
    (43, 'iddistribucion', 'observacion', 'Ordenes de distribución', 'SELECT a.iddistribucion, COALESCE(a.observacion, CAST(a.iddistribucion AS varchar(20))) AS observacion, a.observacion AS observaciones, a.fecha_emision, a.idvendedor, a.idzona AS zona, a.flag_logistica, a.flag_tesoreria, a.idvoucher_liquidacion AS idvoucher, a.idauditoria, a.codigo_estado FROM orden_distribucion a'),
    (5060, 'idproyecto', 'proyecto', 'Proyectos', 'SELECT a.idproyecto, a.proyecto, a.centro_costo FROM proyecto a WHERE a.codigo_estado = ''01'''),
    (5062, 'idalmacen', 'almacen', 'Almacenes', 'SELECT a.idalmacen, a.almacen, a.codigo_almacen, a.abreviado, a.idsucursal FROM almacen a WHERE a.codigo_estado = ''01'''),
    (5063, 'codigo_producto', 'producto', 'Productos en almacén', 'SELECT a.codigo_producto, a.producto, a.codigo_unimed, COALESCE((SELECT SUM(s.saldo) FROM almacen_saldo s WHERE s.codigo_producto = a.codigo_producto), 0) AS stock FROM busqueda_producto a'),
    (18, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT a.codigo_ubigeo_real AS codigo_ubigeo, a.ubigeo, a.ubigeo AS ubicacion_geografica, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01'''),
    (5041, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT a.codigo_ubigeo, a.ubigeo, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01'''),
    (5043, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT a.codigo_ubigeo, a.ubigeo, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01'''),
    (5058, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT COALESCE(NULLIF(a.codigo_ubigeo_real, ''''), CAST(a.codigo_ubigeo AS varchar(6))) AS codigo_ubigeo, a.ubigeo, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01''')
ON CONFLICT DO NOTHING;

-- Catalogs that kinds list and no other file holds: a customer's cluster, business type, customer type, guarantee and
-- route (ClientesDatosComplementarios: kinds 44, 46, 47, 48, 51, with the columns UC_Buscador_Nuevo shows for them)
-- and the accounting annexes of an annex type (plan_contable.idtipoanexo; Anexo 5079, Provision_Destino 5173). Kinds
-- over tables of other files: the carriers (Transportista 26) and a customer's establishments (Establecimientos 5014).
CREATE TABLE IF NOT EXISTS mb_demo.cluster_cliente (idcluster int PRIMARY KEY, cluster varchar(100), abreviado varchar(20), codigo_estado varchar(2) DEFAULT '01');
CREATE TABLE IF NOT EXISTS mb_demo.tipo_negocio (idtipo_negocio int PRIMARY KEY, tipo_negocio varchar(100), abreviado varchar(20), codigo_estado varchar(2) DEFAULT '01');
CREATE TABLE IF NOT EXISTS mb_demo.tipo_cliente (idtipo_cliente int PRIMARY KEY, tipo_cliente varchar(100), abreviado varchar(20), codigo_estado varchar(2) DEFAULT '01');
CREATE TABLE IF NOT EXISTS mb_demo.garantia (idgarantia int PRIMARY KEY, garantia varchar(100), abreviado varchar(20), codigo_estado varchar(2) DEFAULT '01');
CREATE TABLE IF NOT EXISTS mb_demo.ruta (idruta int PRIMARY KEY, ruta varchar(100), codigo_estado varchar(2) DEFAULT '01');
CREATE TABLE IF NOT EXISTS mb_demo.anexo (idanexo int PRIMARY KEY, anexo varchar(150), idtipoanexo int, codigo_estado varchar(2) DEFAULT '01');
INSERT INTO mb_demo.cluster_cliente (idcluster, cluster, abreviado) VALUES (1, 'ALTO', 'A'), (2, 'MEDIO', 'M'), (3, 'BAJO', 'B') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.tipo_negocio (idtipo_negocio, tipo_negocio, abreviado) VALUES (1, 'BODEGA', 'BOD'), (2, 'TIENDA DE ROPA', 'TDA') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.tipo_cliente (idtipo_cliente, tipo_cliente, abreviado) VALUES (1, 'MAYORISTA', 'MAY'), (2, 'MINORISTA', 'MIN') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.garantia (idgarantia, garantia, abreviado) VALUES (1, 'LETRA AVALADA', 'LET'), (2, 'CARTA FIANZA', 'CF') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.ruta (idruta, ruta) VALUES (1, 'RUTA LIMA CENTRO'), (2, 'RUTA LIMA SUR') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.anexo (idanexo, anexo, idtipoanexo) VALUES (1, 'ANEXO GENERAL', 1), (2, 'OBRA PRINCIPAL', 2) ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta) VALUES
    (44, 'idcluster', 'cluster', 'Clusters', 'SELECT a.idcluster, a.cluster, a.abreviado FROM cluster_cliente a WHERE a.codigo_estado = ''01'''),
    (46, 'idtipo_negocio', 'tipo_negocio', 'Tipos de negocio', 'SELECT a.idtipo_negocio, a.tipo_negocio, a.abreviado FROM tipo_negocio a WHERE a.codigo_estado = ''01'''),
    (47, 'idtipo_cliente', 'tipo_cliente', 'Tipos de cliente', 'SELECT a.idtipo_cliente, a.tipo_cliente, a.abreviado FROM tipo_cliente a WHERE a.codigo_estado = ''01'''),
    (48, 'idgarantia', 'garantia', 'Garantías', 'SELECT a.idgarantia, a.garantia, a.abreviado FROM garantia a WHERE a.codigo_estado = ''01'''),
    (51, 'idruta', 'ruta', 'Rutas', 'SELECT a.idruta, a.ruta FROM ruta a WHERE a.codigo_estado = ''01'''),
    (26, 'codigo_transportista', 'transportista', 'Transportistas', 'SELECT a.codigo_transportista, a.transportista, a.numero_identidad, a.direccion, a.placa, a.vehiculo, a.numero_licencia, a.conductor, a.constancia_inscripcion FROM transportista a WHERE a.codigo_estado = ''01'''),
    (5014, 'idlocal', 'local', 'Establecimientos', 'SELECT a.idlocal, a.local, a.codigo, a.direccion, a.idpersona FROM reposicion_local a WHERE a.codigo_estado = ''01'''),
    (5079, 'idanexo', 'anexo', 'Anexos', 'SELECT a.idanexo, a.anexo, a.idtipoanexo FROM anexo a WHERE a.codigo_estado = ''01'''),
    (5173, 'idanexo', 'anexo', 'Anexos', 'SELECT a.idanexo, a.anexo, a.idtipoanexo FROM anexo a WHERE a.codigo_estado = ''01''')
ON CONFLICT DO NOTHING;
