-- Screens of the point of sale and distribution: the guarantee finder of DepositosGarantiasEdit (UC_Buscador_Nuevo
-- kind garantias 48). A deposit in guarantee backs a loan of assets (comodato: crates and bottles lent to a customer),
-- so the guarantee picked is the open loan, shown by its number and customer.
INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta) VALUES
    (48, 'idcomodato', 'comodato', 'Garantías', 'SELECT a.idcomodato, CAST(a.serie AS varchar(10)) || ''-'' || CAST(a.numero_documento AS varchar(10)) || '' '' || COALESCE(p.persona, '''') AS comodato, a.idpersona, a.fecha_emision, a.observacion FROM comodato a LEFT JOIN persona p ON p.idpersona = a.idpersona WHERE a.codigo_estado = ''01''')
ON CONFLICT DO NOTHING;
-- The survey the quick sale asks at the register (Encuesta): a rating question shows the range 1..rango between the
-- texts valor1 and valor2; a two-choice question offers valor1 and valor2.
ALTER TABLE mb_demo.encuesta_pregunta ADD COLUMN IF NOT EXISTS rango int DEFAULT 5, ADD COLUMN IF NOT EXISTS valor1 varchar(100) DEFAULT '',
    ADD COLUMN IF NOT EXISTS valor2 varchar(100) DEFAULT '';
UPDATE mb_demo.encuesta_pregunta SET valor1 = 'Mala', valor2 = 'Excelente' WHERE idtipopregunta = 1 AND COALESCE(valor1, '') = '';
UPDATE mb_demo.encuesta_pregunta SET valor1 = 'Sí', valor2 = 'No' WHERE idtipopregunta = 2 AND COALESCE(valor1, '') = '';
-- The returnable containers a comodato lends (crates and bottles): its product picker lists category 06.
INSERT INTO mb_demo.familia_categoria (idcategoria, categoria, abreviado, secuencia_categoria, flag_categoria_comercial, idsegmento_sunat)
VALUES (6, 'ENVASES', '60', 60, 'N', 1) ON CONFLICT DO NOTHING;
INSERT INTO mb_demo.familia_linea (idcategoria, idlinea, linea, abreviado, secuencia_linea, idfamilia_sunat)
SELECT 6, 1, 'RETORNABLES', '001', 1, 1 WHERE NOT EXISTS (SELECT 1 FROM mb_demo.familia_linea f WHERE f.idcategoria = 6 AND f.idlinea = 1);
INSERT INTO mb_demo.familia_sublinea (idcategoria, idlinea, idsublinea, sublinea, abreviado, secuencia_sublinea, idclase_sunat)
SELECT 6, 1, 1, 'CAJAS Y BOTELLAS', '01', 1, 1 WHERE NOT EXISTS (SELECT 1 FROM mb_demo.familia_sublinea f WHERE f.idcategoria = 6 AND f.idlinea = 1 AND f.idsublinea = 1);
INSERT INTO mb_demo.producto (codigo_producto, producto, nombre_producto, abreviado, codigo_unimed, codigo_categoria, codigo_linea, codigo_sublinea, codigo_marca,
    flag_retornable, secuencia_producto, categoria, linea, sublinea, marca, unidad_medida, origen, precio) VALUES
    ('6000100001', 'CAJA PLASTICA', 'CAJA PLASTICA', 'CAJA', '01', 6, 1, 1, 2, 'S', 1, 'ENVASES', 'RETORNABLES', 'CAJAS Y BOTELLAS', 'GENERICA', 'UNIDAD', 'NACIONAL', 15.00),
    ('6000100002', 'BOTELLA RETORNABLE', 'BOTELLA RETORNABLE', 'BOTELLA', '01', 6, 1, 1, 2, 'S', 2, 'ENVASES', 'RETORNABLES', 'CAJAS Y BOTELLAS', 'GENERICA', 'UNIDAD', 'NACIONAL', 1.50)
ON CONFLICT DO NOTHING;
