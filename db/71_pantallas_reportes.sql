-- Report and transaction screens of issue 10 (AnalisisVentas, Movimientos, Tran_Documento_Recepcion_Compra_Edit ...).
-- The finder of the purchase receipt's document (General.eBusqueda_Nuevo.Tran_Documento_Recepcion_Compra): the active
-- document types a purchase can be received with (flag_compra), other than the fees receipts that have their own screen.
INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta) VALUES
    (5148, 'codigo_documento', 'documento', 'Documentos de Compra', 'SELECT a.codigo_documento, a.documento, a.abreviado, a.codigo_tributario FROM documento a WHERE a.codigo_estado = ''01'' AND a.flag_compra = ''S'' AND COALESCE(a.flag_honorarios, ''N'') <> ''S''')
ON CONFLICT (idbusqueda) DO NOTHING;
