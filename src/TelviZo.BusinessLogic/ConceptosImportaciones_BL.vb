''' <summary>Concepts of import expenses (table importaciones_concepto).</summary>
Public Class ConceptosImportaciones_BL

    ''' <summary>The concepts registered between the dates, not annulled (idimportacion_concepto, concepto, abreviado ...).</summary>
    Public Function traerTodos(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Annulled concepts (state 05) are left out. The date condition text from
        ' Compra_Orden_BL.Fechas is applied to fecha_creacion, so the dates go both into that text
        ' and into @ini and @fin.
        Return Datos.Tabla("SELECT idimportacion_concepto, concepto, abreviado, codigo_estado, idauditoria FROM importaciones_concepto WHERE codigo_estado <> '05'" &
                           Compra_Orden_BL.Fechas("fecha_creacion", FechaIni, FechaFin) & " ORDER BY concepto", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    Public Function traerPoriD(ByVal Id As Object) As ConceptosImportaciones_BE
        ' When no row matches, an empty ConceptosImportaciones_BE comes back instead of Nothing,
        ' so callers can read its fields without a null check.
        Return If(Datos.Obtener(Of ConceptosImportaciones_BE)("SELECT * FROM importaciones_concepto WHERE idimportacion_concepto = @id", "@id", FilasCompras.Id(Id)), New ConceptosImportaciones_BE)
    End Function

    Public Function nuevo(ByVal BE As ConceptosImportaciones_BE) As Boolean
        ' The audit id must be set before the insert, because the INSERT binds @idauditoria from
        ' the entity through Datos.DeBE.
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "CREACION")
        ' A null codigo_estado is stored as 01.
        BE.idimportacion_concepto = Datos.Insertar("INSERT INTO importaciones_concepto (concepto, abreviado, codigo_estado, idauditoria) VALUES (@concepto, @abreviado, COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE))
        ' Success means the insert returned an id above zero, which is also kept on the entity.
        Return BE.idimportacion_concepto > 0
    End Function

    Public Function actualizar(ByVal BE As ConceptosImportaciones_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' A null codigo_estado keeps the stored state instead of clearing it.
        Return Datos.Ejecutar("UPDATE importaciones_concepto SET concepto = @concepto, abreviado = @abreviado, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria " &
                              "WHERE idimportacion_concepto = @idimportacion_concepto", Datos.DeBE(BE)) > 0
    End Function

    Public Function anular(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' Annulment only sets state 05, so traerTodos stops listing the row while the row stays in
        ' the table.
        Return Datos.Ejecutar("UPDATE importaciones_concepto SET codigo_estado = '05', idauditoria = @a WHERE idimportacion_concepto = @id", "@a", Datos.Auditar(FilasCompras.Id(IdAuditoria), "ANULADO"), "@id", FilasCompras.Id(Id)) > 0
    End Function

End Class
