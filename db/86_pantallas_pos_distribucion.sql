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
