''' <summary>Register of filed documents (registro_documentos): which documents (company, year, month, branch, series,
''' range of numbers) are filed where (warehouse, zone, area, row, place), who registered and who is responsible.</summary>
Public Class RegistroDocumentos_BL

    ''' <summary>Every filing not deleted, with its area and the names of its place (warehouse, zone, area, row, location).</summary>
    Public Function traerTodoDocumentoRegistro() As DataTable
        ' The LEFT JOINs keep a filing whose area or any level of its place is unset, with null
        ' names for those levels; the newest registrations come first.
        Return Datos.Tabla("SELECT r.idarchivo, r.idarea, a.area, r.fecha_registro, r.fecha_vencimiento, r.glosa, r.usuario_registro, r.usuario_responsable, r.idubicacion_almacen, " &
                           "r.idubicacion_zona, r.idubicacion_area, r.idubicacion_fila, r.idubicacion, r.codigo_estado, ua.ubicacion_almacen, uz.ubicacion_zona, uar.ubicacion_area, uf.ubicacion_fila, u.ubicacion " &
                           "FROM registro_documentos r LEFT JOIN area a ON a.idarea = r.idarea " &
                           "LEFT JOIN archivo_ubicacion_almacen ua ON ua.idubicacion_almacen = r.idubicacion_almacen LEFT JOIN archivo_ubicacion_zona uz ON uz.idubicacion_zona = r.idubicacion_zona " &
                           "LEFT JOIN archivo_ubicacion_area uar ON uar.idubicacion_area = r.idubicacion_area LEFT JOIN archivo_ubicacion_fila uf ON uf.idubicacion_fila = r.idubicacion_fila " &
                           "LEFT JOIN archivo_ubicacion u ON u.idubicacion = r.idubicacion WHERE r.codigo_estado <> '05' ORDER BY r.fecha_registro DESC")
    End Function

    ''' <summary>
    ''' When no filing has the id, a new empty RegistroDocumentos_BE is returned instead of Nothing,
    ''' so callers can read its properties without a null check.
    ''' </summary>
    Public Function traerRegistroDocumentoPoriD(ByVal Id As Object) As RegistroDocumentos_BE
        Return If(Datos.Obtener(Of RegistroDocumentos_BE)("SELECT * FROM registro_documentos WHERE idarchivo = @id", "@id", FilasCompras.Id(Id)), New RegistroDocumentos_BE)
    End Function

    ''' <summary>The filing's documents (id 0: the empty table to fill).</summary>
    Public Function traerDetalles(ByVal Id As Object) As DataTable
        ' The columns match those that Detalle writes back, so this table can be edited and passed
        ' to nuevo or actualizar.
        Return Datos.Tabla("SELECT idarchivo, idsecuencia, idempresa, ano_documento, mes_documento, idsucursal AS IDSUCURSAL, idubicacion_tipo, numero_serie, correlativo_inicial, " &
                           "correlativo_final, glosa FROM registro_documentos_detalle WHERE idarchivo = @id ORDER BY idsecuencia", "@id", FilasCompras.Id(Id))
    End Function

    Public Sub nuevo(ByVal BE As RegistroDocumentos_BE, ByVal TBDetalle As DataTable)
        Using l As New Datos.Lote()
            BE.IdArchivo = l.Insertar("INSERT INTO registro_documentos (" & Campos & ") VALUES (@" & Campos.Replace(", ", ", @") & ")", Datos.DeBE(BE))
            Detalle(l, BE.IdArchivo, TBDetalle)
            l.Confirmar()
        End Using
    End Sub

    Public Sub actualizar(ByVal BE As RegistroDocumentos_BE, ByVal TBDetalle As DataTable)
        Using l As New Datos.Lote()
            l.Ejecutar("UPDATE registro_documentos SET " & String.Join(", ", Campos.Split(","c).Select(Function(c) c.Trim() & " = @" & c.Trim())) & " WHERE idarchivo = @IdArchivo", Datos.DeBE(BE))
            Detalle(l, BE.IdArchivo, TBDetalle)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>
    ''' Shared by nuevo and actualizar, where each name is also used as a parameter name, so a
    ''' column added here needs a matching value among the parameters built by Datos.DeBE(BE).
    ''' </summary>
    Private Const Campos As String = "idarea, usuario_registro, usuario_responsable, fecha_registro, fecha_vencimiento, idubicacion_almacen, idubicacion_zona, idubicacion_area, " &
        "idubicacion_fila, idubicacion, glosa"

    ''' <summary>
    ''' Renumbers idsecuencia 1, 2, 3... in table order over the rows not deleted, closing gaps:
    ''' rows 1, 3 and 7 with 3 deleted become 1 and 2. Deleted rows are skipped because their fields
    ''' can't be read or written. Renumbering happens only when the table exists and has the column;
    ''' Reemplazar gets the table either way.
    ''' </summary>
    Private Shared Sub Detalle(ByVal l As Datos.Lote, ByVal Id As Integer, ByVal TB As DataTable)
        If TB IsNot Nothing AndAlso TB.Columns.Contains("idsecuencia") Then
            Dim n = 0
            For Each r As DataRow In TB.Rows
                If r.RowState <> DataRowState.Deleted Then n += 1 : r("idsecuencia") = n
            Next
        End If
        FilasCompras.Reemplazar(l, "registro_documentos_detalle", "idarchivo", Id, TB, "idsecuencia, idempresa, ano_documento, mes_documento, idsucursal, idubicacion_tipo, " &
                                "numero_serie, correlativo_inicial, correlativo_final, glosa")
    End Sub

    ''' <summary>The filing taken out of the register (state 05).</summary>
    Public Function eliminar(ByVal Id As Object) As Boolean
        ' This is a state change, not a DELETE; it returns False when no filing has the id.
        Return Datos.Ejecutar("UPDATE registro_documentos SET codigo_estado = '05' WHERE idarchivo = @id", "@id", FilasCompras.Id(Id)) > 0
    End Function

End Class
