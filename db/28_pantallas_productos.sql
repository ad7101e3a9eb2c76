-- Finders (UC_Buscador_Nuevo) of the product screens (Man_Producto_Edit, ProductoBA, ProductoCompletoEdit,
-- ProductoTelasEdit, ProductoTerminadoEdit) that no other file defines, and the fabric-name characteristic
-- that ProductoTelasEdit's "Nombre Tela" finder lists and its "CREAR" button adds to, and its fabric colours.

INSERT INTO mb_demo.caracteristica (idcaracteristica, caracteristica, identificador, flag_planificacion, codigo_estado)
VALUES (2801, 'NOMBRE TELA', 'NOMBRE TELA', 'N', '01'), (2802, 'COLORES TELAS', 'COLORES TELAS', 'N', '01')
ON CONFLICT DO NOTHING;

-- The fabric colours its colour grid offers (its finder is filtered on identificador 'COLORES TELAS').
INSERT INTO mb_demo.caracteristica_item (iditem, idcaracteristica, item, abreviado, codigo_estado)
VALUES (280201, 2802, 'CRUDO', 'CR', '01'), (280202, 2802, 'BLANCO', 'BL', '01'), (280203, 2802, 'NEGRO', 'NG', '01')
ON CONFLICT DO NOTHING;

-- The finished product editor (ProductoTerminadoEdit): the VIGENCIA item its disabled combo fixes (1405), the GENERO
-- item its check refuses (1408), the size and colour characteristics its finders filter on; the fabric editor keeps
-- the categories TELAS and HILADO.
INSERT INTO mb_demo.caracteristica (idcaracteristica, caracteristica, identificador, flag_planificacion, codigo_estado)
VALUES (2803, 'GENERO', 'GENERO', 'N', '01'), (2804, 'TALLAS PT', 'TALLAS PT', 'N', '01'), (2805, 'COLORES PT', 'COLORES PT', 'N', '01')
ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.caracteristica_item (iditem, idcaracteristica, item, abreviado, codigo_estado)
VALUES (1405, 30, 'VIGENTE', 'VIG', '01'), (1406, 2803, 'HOMBRE', 'H', '01'), (1407, 2803, 'MUJER', 'M', '01'), (1408, 2803, 'SIN GENERO', 'SG', '01'),
    (280401, 2804, 'S', 'S', '01'), (280402, 2804, 'M', 'M', '01'), (280403, 2804, 'L', 'L', '01'),
    (280501, 2805, 'ROJO', 'RJ', '01'), (280502, 2805, 'AZUL', 'AZ', '01')
ON CONFLICT DO NOTHING;
-- The colours of the other product editors (ProductoEdit_Exit, ProductoEdit_talraDor, ProductoTerminadoPlumasEdit,
-- Producto_PT_Edit_fenmedex), whose colour finders are filtered on identificador 'COLORES'.
INSERT INTO mb_demo.caracteristica (idcaracteristica, caracteristica, identificador, flag_planificacion, codigo_estado)
VALUES (2806, 'COLORES', 'COLORES', 'N', '01') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.caracteristica_item (iditem, idcaracteristica, item, abreviado, codigo_estado)
VALUES (280601, 2806, 'ROJO', 'RJ', '01'), (280602, 2806, 'VERDE', 'VD', '01'), (280603, 2806, 'BLANCO', 'BL', '01')
ON CONFLICT DO NOTHING;
-- The characteristics that a new product needs in two of them: ProductoEdit_Exit's Modelo (identificador 'MODELOS') and
-- Producto_PT_Edit_fenmedex's Grupo (cboCoordinado, 'COORDINADO'), with the sizes its sizes finder filters on ('TALLAS').
INSERT INTO mb_demo.caracteristica (idcaracteristica, caracteristica, identificador, flag_planificacion, codigo_estado)
VALUES (2807, 'MODELOS', 'MODELOS', 'N', '01'), (2808, 'COORDINADO', 'COORDINADO', 'N', '01'), (2809, 'TALLAS', 'TALLAS', 'N', '01') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.caracteristica_item (iditem, idcaracteristica, item, abreviado, codigo_estado)
VALUES (280701, 2807, 'CLASICO', 'CL', '01'), (280702, 2807, 'SLIM', 'SL', '01'), (280703, 2807, 'OVERSIZE', 'OV', '01'),
    (280801, 2808, 'BASICOS', 'BA', '01'), (280802, 2808, 'CASUAL', 'CA', '01'), (280803, 2808, 'FORMAL', 'FO', '01'),
    (280901, 2809, 'S', 'S', '01'), (280902, 2809, 'M', 'M', '01'), (280903, 2809, 'L', 'L', '01'), (280904, 2809, 'XL', 'XL', '01')
ON CONFLICT DO NOTHING;
-- The origin and purchase type of ProductoBA and ProductoTerminadoEdit ('HECHO EN', 'TIPO COMPRA'): ProductoBA reads a plan line
-- made in Peru (896) as LOCAL (915), any other as imported (916).
INSERT INTO mb_demo.caracteristica (idcaracteristica, caracteristica, identificador, flag_planificacion, codigo_estado)
VALUES (2810, 'HECHO EN', 'HECHO EN', 'N', '01'), (2811, 'TIPO COMPRA', 'TIPO COMPRA', 'N', '01') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.caracteristica_item (iditem, idcaracteristica, item, abreviado, codigo_estado)
VALUES (896, 2810, 'PERU', 'PE', '01'), (915, 2811, 'LOCAL', 'LOC', '01'), (916, 2811, 'IMPORTADO', 'IMP', '01') ON CONFLICT DO NOTHING;
-- The product types of ProductoBA's and ProductoTerminadoEdit's Tipo de Producto finder (identificador 'Tipo Producto'), which a plan
-- line keeps in plan_ba.idtipotrabajo.
INSERT INTO mb_demo.caracteristica (idcaracteristica, caracteristica, identificador, flag_planificacion, codigo_estado)
VALUES (2812, 'TIPO PRODUCTO', 'Tipo Producto', 'N', '01') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.caracteristica_item (iditem, idcaracteristica, item, abreviado, codigo_estado)
VALUES (281201, 2812, 'PRENDA', 'PR', '01'), (281202, 2812, 'ACCESORIO', 'AC', '01'), (281203, 2812, 'CALZADO', 'CA', '01') ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.familia_categoria (idcategoria, categoria, abreviado, secuencia_categoria, flag_categoria_comercial, idsegmento_sunat)
VALUES (3, 'TELAS', '30', 30, 'N', 1), (4, 'HILADO', '40', 40, 'N', 1)
ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.familia_linea (idcategoria, idlinea, linea, abreviado, secuencia_linea, idfamilia_sunat)
SELECT v.c, 1, v.l, '001', 1, 1 FROM (VALUES (3, 'TEJIDO PLANO'), (4, 'ALGODON')) AS v(c, l)
WHERE NOT EXISTS (SELECT 1 FROM mb_demo.familia_linea f WHERE f.idcategoria = v.c AND f.idlinea = 1);
INSERT INTO mb_demo.familia_sublinea (idcategoria, idlinea, idsublinea, sublinea, abreviado, secuencia_sublinea, idclase_sunat)
SELECT v.c, 1, 1, v.s, '01', 1, 1 FROM (VALUES (3, 'JERSEY'), (4, 'PEINADO')) AS v(c, s)
WHERE NOT EXISTS (SELECT 1 FROM mb_demo.familia_sublinea f WHERE f.idcategoria = v.c AND f.idlinea = 1 AND f.idsublinea = 1);

INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta) VALUES
    (5069, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5208, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5238, 'iditem', 'item', 'Items', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'''),
    (5244, 'iditem', 'item', 'Nombres de tela', 'SELECT i.iditem, i.item, i.abreviado, i.idcaracteristica, c.identificador FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE i.codigo_estado = ''01'' AND c.identificador = ''NOMBRE TELA'''),
    (5209, 'idcaracteristica', 'caracteristica', 'Características', 'SELECT a.idcaracteristica, a.caracteristica, a.identificador FROM caracteristica a WHERE a.codigo_estado = ''01'''),
    (5102, 'idpersona', 'persona', 'Proveedores', 'SELECT * FROM busqueda_persona a'),
    (5153, 'idpersona', 'persona', 'Proveedores', 'SELECT * FROM busqueda_persona a WHERE a.tipo_persona = 2'),
    (5243, 'idpersona', 'persona', 'Codigos de proveedor', 'SELECT p.idpersona, p.persona, p.minicodigo FROM persona p JOIN persona_tipo t ON t.idpersona = p.idpersona AND t.tipo = 2 WHERE p.codigo_estado = ''01'''),
    (5152, 'codigo_producto', 'producto', 'Productos padre', 'SELECT a.codigo_producto, a.producto, a.flag_padre, a.codigo_unimed FROM producto a WHERE a.codigo_estado = ''01'''),
    (5162, 'codigo_producto', 'producto', 'Productos padre', 'SELECT a.codigo_producto, a.producto, a.flag_padre, a.codigo_unimed FROM producto a WHERE a.codigo_estado = ''01'''),
    (5242, 'codigo_producto', 'producto', 'Productos padre', 'SELECT a.codigo_producto, a.producto, a.flag_padre, a.codigo_unimed FROM producto a WHERE a.codigo_estado = ''01'''),
    (5239, 'codigo_producto', 'producto', 'Insumos', 'SELECT a.codigo_producto, a.producto, a.codigo_unimed FROM producto a WHERE a.codigo_estado = ''01'''),
    (5240, 'codigo_producto', 'producto', 'Productos de amarre', 'SELECT a.codigo_producto, a.producto, COALESCE((SELECT MAX(d.precio) FROM lista_precio_detalle d WHERE d.codigo_producto = a.codigo_producto), 0) AS Precio, COALESCE((SELECT MAX(d.porc_descuento) FROM lista_precio_detalle d WHERE d.codigo_producto = a.codigo_producto), 0) AS Dscto FROM producto a WHERE a.codigo_estado = ''01'''),
    (5154, 'idprecio', 'descripcion', 'Tipos de precio', 'SELECT a.idprecio, a.descripcion, a.identificador FROM tipo_precio a WHERE a.codigo_estado = ''01'''),
    (5155, 'idlista', 'lista', 'Listas de precios', 'SELECT a.idlista, a.lista, a.abreviado FROM lista_precio a WHERE a.codigo_estado = ''01'''),
    (5237, 'idlista', 'lista', 'Listas de precios', 'SELECT a.idlista, a.lista, a.abreviado FROM lista_precio a WHERE a.codigo_estado = ''01''')
ON CONFLICT DO NOTHING;
