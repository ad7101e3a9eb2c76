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

INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta) VALUES
    (4, 'idpersona', 'persona', 'Vendedores', 'SELECT p.idpersona, p.persona, p.numero_identidad, p.tipo_identidad, p.direccion, p.telefono, p.email1, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona AND t.tipo = 3 WHERE p.codigo_estado = ''01'''),
    (5047, 'codigo_vendedor', 'vendedor', 'Vendedores', 'SELECT a.codigo_vendedor, a.vendedor, a.documento_identidad, a.idpersona, a.abreviado FROM vendedor a WHERE a.codigo_estado = ''01'''),
    (5036, 'idpersona', 'persona', 'Clientes', 'SELECT p.idpersona, p.persona, p.numero_identidad, p.tipo_identidad, p.direccion, COALESCE(t.direccion_entrega, p.direccion_entrega) AS direccion_entrega_cliente, p.telefono, p.email1, p.ciudad, p.contacto, p.cumpleanio, p.flag_extranjero, p.flag_multiple, p.codigo_forpag, p.idcalificacion, t.tipo AS tipo_persona, (SELECT MIN(v.idvendedor) FROM persona_vendedor v WHERE v.idpersona = p.idpersona) AS idvendedor FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona AND t.tipo = 1 WHERE p.codigo_estado = ''01'''),
    (5037, 'idpersona', 'persona', 'Proveedores', 'SELECT p.idpersona, p.persona, p.numero_identidad, p.tipo_identidad, p.direccion, p.telefono, p.email1, p.codigo_forpag, p.flag_pnatural, p.idcalificacion, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona AND t.tipo = 2 WHERE p.codigo_estado = ''01'''),
    (5057, 'idpersona', 'persona', 'Personas', 'SELECT p.idpersona, p.persona, p.numero_identidad, p.tipo_identidad, p.direccion, COALESCE(t.direccion_entrega, p.direccion_entrega) AS direccion_entrega_cliente, COALESCE(t.direccion_entrega, p.direccion_entrega) AS direccion_entrega_proveedor, p.flag_multiple, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona WHERE p.codigo_estado = ''01'''),
    (5050, 'idpersona', 'persona', 'Auxiliares', 'SELECT p.idpersona, p.persona, p.numero_identidad, p.flag_multiple, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona WHERE p.codigo_estado = ''01'''),
    (5065, 'idpersona', 'persona', 'Personas', 'SELECT p.idpersona, p.persona, p.numero_identidad, t.tipo AS tipo_persona FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona WHERE p.codigo_estado = ''01'''),
    (30, 'codigo_producto', 'producto', 'Productos', 'SELECT a.codigo_producto, a.producto, a.producto2, a.codigo_unimed, a.codigo_unimed AS und, a.codigo_padre, a.codigo_marca, a.codigo_amarre, a.idcategoria, a.idlinea, a.precio, a.flag_inafecto, a.flag_icbper, a.flag_no_kardex, a.flag_donacion, a.flag_padre FROM productos a WHERE a.codigo_estado = ''01'''),
    (5066, 'codigo_producto', 'producto', 'Productos', 'SELECT a.codigo_producto, a.producto, a.codigo_unimed, a.codigo_padre, a.codigo_marca, a.precio, a.flag_inafecto, a.flag_icbper, a.flag_padre FROM productos a WHERE a.codigo_estado = ''01'''),
    (5083, 'codigo_producto', 'producto', 'Productos', 'SELECT a.codigo_producto, a.producto, a.codigo_unimed, a.codigo_padre, a.codigo_marca, a.codigo_amarre, a.idcategoria, a.idlinea, a.precio, a.flag_inafecto, a.flag_icbper, a.flag_no_kardex, a.flag_donacion FROM productos a WHERE a.codigo_estado = ''01'''),
    (5048, 'centro_costo', 'descripcion', 'Centros de costo', 'SELECT a.idcc AS centro_costo, a.descripcion, a.anio FROM centro_costo a WHERE a.codigo_estado = ''01'''),
    (6, 'centro_costo', 'descripcion', 'Centros de costo', 'SELECT a.idcc AS centro_costo, a.descripcion, a.anio FROM centro_costo a WHERE a.codigo_estado = ''01'''),
    (5051, 'idsucursal', 'sucursal', 'Sucursales', 'SELECT a.idsucursal, a.sucursal, a.abreviado, a.idempresa FROM m_sucursales a WHERE a.codigo_estado = ''01'''),
    (5049, 'codigo_usuario', 'nombre', 'Usuarios', 'SELECT a.codigo_usuario, a.nombre, a.cargo, a.email FROM usuario a WHERE a.codigo_estado = ''01'''),
    (5030, 'codigo_usuario', 'nombre', 'Compradores', 'SELECT a.codigo_usuario, a.nombre, a.cargo FROM usuario a WHERE a.codigo_estado = ''01'''),
    (39, 'codigo_forpag', 'forma_pago', 'Formas de pago', 'SELECT a.codigo_forpag, a.forma_pago, a.nro_dias FROM forma_pago a WHERE a.codigo_estado = ''01'''),
    (5001, 'idcaracteristica', 'caracteristica', 'Características', 'SELECT a.idcaracteristica, a.caracteristica, a.identificador FROM caracteristica a WHERE a.codigo_estado = ''01'''),
    (5055, 'idcaracteristica', 'caracteristica', 'Características', 'SELECT a.idcaracteristica, a.caracteristica, a.identificador FROM caracteristica a WHERE a.codigo_estado = ''01'''),
    (5064, 'idcaracteristica', 'caracteristica', 'Características', 'SELECT a.idcaracteristica, a.caracteristica, a.identificador FROM caracteristica a WHERE a.codigo_estado = ''01'''),
    (5040, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5042, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5045, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5044, 'cuenta', 'descripcion', 'Cuentas contables', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel, a.flag_automatico, a.anexo_obligatorio, a.idtipoanexo, a.cc_obligatorio, a.fecven_obligatorio, a.flag_requiere_responsable FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (16, 'cuenta', 'descripcion', 'Plan contable', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel, a.flag_automatico FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (5052, 'cuenta', 'descripcion', 'Plan contable', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (5038, 'cuenta', 'descripcion', 'Cuentas', 'SELECT a.cuenta, a.descripcion, a.anio, a.idplancontable, a.flag_ultimonivel, a.flag_automatico, a.anexo_obligatorio, a.idtipoanexo, a.cc_obligatorio, a.fecven_obligatorio FROM plan_contable a WHERE a.codigo_estado = ''01'''),
    (5039, 'partida', 'descripcion', 'Partidas', 'SELECT a.partida, a.descripcion, a.tipo FROM partida a WHERE a.codigo_estado = ''01'''),
    (13, 'partida', 'descripcion', 'Partidas', 'SELECT a.partida, a.descripcion, a.tipo FROM partida a WHERE a.codigo_estado = ''01'''),
    (15, 'codigo_concepto', 'descripcion', 'Conceptos', 'SELECT a.codigo_concepto, a.descripcion FROM concepto_contable a WHERE a.codigo_estado = ''01'''),
    (5054, 'codigo_concepto', 'descripcion', 'Conceptos', 'SELECT a.codigo_concepto, a.descripcion FROM concepto_contable a WHERE a.codigo_estado = ''01'''),
    (43, 'iddistribucion', 'observacion', 'Ordenes de distribución', 'SELECT a.iddistribucion, COALESCE(a.observacion, CAST(a.iddistribucion AS varchar(20))) AS observacion, a.observacion AS observaciones, a.fecha_emision, a.idvendedor, a.idzona AS zona, a.flag_logistica, a.flag_tesoreria, a.idvoucher_liquidacion AS idvoucher, a.idauditoria, a.codigo_estado FROM orden_distribucion a'),
    (5060, 'idproyecto', 'proyecto', 'Proyectos', 'SELECT a.idproyecto, a.proyecto, a.centro_costo FROM proyecto a WHERE a.codigo_estado = ''01'''),
    (5062, 'idalmacen', 'almacen', 'Almacenes', 'SELECT a.idalmacen, a.almacen, a.codigo_almacen, a.abreviado, a.idsucursal FROM almacen a WHERE a.codigo_estado = ''01'''),
    (5063, 'idalmacen', 'almacen', 'Almacenes', 'SELECT a.idalmacen, a.almacen, a.codigo_almacen, a.abreviado, a.idsucursal FROM almacen a WHERE a.codigo_estado = ''01'''),
    (18, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT a.codigo_ubigeo, a.ubigeo, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01'''),
    (5041, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT a.codigo_ubigeo, a.ubigeo, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01'''),
    (5043, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT a.codigo_ubigeo, a.ubigeo, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01'''),
    (5058, 'codigo_ubigeo', 'ubigeo', 'Ubigeos', 'SELECT a.codigo_ubigeo, a.ubigeo, a.codigo_ubigeo_real, a.codigo_pais, a.tipo_ubigeo FROM ubigeo a WHERE a.codigo_estado = ''01''')
ON CONFLICT DO NOTHING;
