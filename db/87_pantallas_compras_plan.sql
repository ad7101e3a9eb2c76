-- Screens PercepcionesEdit (a perception document's lines: the sales document perceived, its rate and amount,
-- kept on the perception's detail_documento lines), ComprasPorFamilia, Planeamiento_BA, ProductosOC.
ALTER TABLE mb_demo.detalle_documento ADD COLUMN IF NOT EXISTS idtransaccion_percepcion int DEFAULT 0,
    ADD COLUMN IF NOT EXISTS porc_percepcion numeric(18,4) DEFAULT 0, ADD COLUMN IF NOT EXISTS importe_percepcion numeric(18,2) DEFAULT 0;
-- PercepcionesEdit's document finder (UC_Buscador_Nuevo kind Tipo_Documento_Percepcion 5350): the perception documents.
INSERT INTO mb_demo.busqueda_nuevo (idbusqueda, valuemember, displaymember, nombreformulario, consulta)
SELECT 5350, 'codigo_documento', 'documento', 'Documentos de Percepcion',
       'SELECT a.codigo_documento, a.documento, a.abreviado FROM documento a WHERE a.codigo_estado = ''01'' AND a.flag_percepcion = ''S'''
WHERE NOT EXISTS (SELECT 1 FROM mb_demo.busqueda_nuevo WHERE idbusqueda = 5350);
