-- Report and transaction screens (AnalisisVentas, Movimientos, Tran_Documento_Recepcion_Compra_Edit ...).
-- The finder of the purchase receipt's document (General.eBusqueda_Nuevo.Tran_Documento_Recepcion_Compra): the active
-- document types a purchase can be received with (flag_compra), other than the fees receipts that have their own screen.
INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta) VALUES
    (5148, 'codigo_documento', 'documento', 'Documentos de Compra', 'SELECT a.codigo_documento, a.documento, a.abreviado, a.codigo_tributario FROM documento a WHERE a.codigo_estado = ''01'' AND a.flag_compra = ''S'' AND COALESCE(a.flag_honorarios, ''N'') <> ''S''')
ON CONFLICT (idbusqueda) DO NOTHING;

-- M_PARTIDAS: the budget items under the name and columns that given filters of the partida finders use
-- (ingreso_egreso, flag_obra, partida_padre); the items have no parent here.
CREATE OR REPLACE VIEW mb_demo.m_partidas AS
    SELECT p.partida, p.descripcion, p.tipo, p.tipo AS ingreso_egreso, CAST(COALESCE(p.flag_obra, 'N') AS text) AS flag_obra, CAST(NULL AS varchar(20)) AS partida_padre, p.codigo_estado FROM mb_demo.partida p;
