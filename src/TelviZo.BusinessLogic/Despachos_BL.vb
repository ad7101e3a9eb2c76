''' <summary>Dispatch preparations (despacho and its lines): the products to send to each store.</summary>
Public Class Despachos_BL

    ''' <summary>
    ''' Desde and Hasta go through Kardex_BL.Fecha, which falls back to 1900 and to today. The end
    ''' bound is the next day, compared with &lt;, so the whole last day counts. cantidad is the sum
    ''' of the lines and is null for a dispatch without lines. Annulled dispatches are hidden.
    ''' </summary>
    Public Function traerDespachos(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT d.codigo_despacho, d.fecha, d.glosa, (SELECT SUM(x.cantidad) FROM despacho_detalle x WHERE x.codigo_despacho = d.codigo_despacho) AS cantidad, " &
                           "d.usuario_creador, e.estado, d.codigo_estado, d.idauditoria FROM despacho d LEFT JOIN estado e ON e.codigo_estado = d.codigo_estado " &
                           "WHERE d.fecha >= @d AND d.fecha < @h AND d.codigo_estado <> '05' ORDER BY d.fecha DESC",
                           "@d", Kardex_BL.Fecha(Desde, #1/1/1900#).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

    ''' <summary>
    ''' The LEFT JOIN keeps lines whose product no longer exists, and rows are sorted by secuencia.
    ''' </summary>
    Public Function traerDetallePorID(ByVal Codigo_Despacho As Object) As DataTable
        Return Datos.Tabla("SELECT x.secuencia, x.codigo_producto, p.producto, x.cantidad, p.codigo_barras, x.tienda, x.idempresa, x.glosa_detalle " &
                           "FROM despacho_detalle x LEFT JOIN producto p ON p.codigo_producto = x.codigo_producto WHERE x.codigo_despacho = @id ORDER BY x.secuencia",
                           "@id", Kardex_BL.Id(Codigo_Despacho))
    End Function

    Public Function traerDespachoPorID(ByVal Codigo_Despacho As Object) As Despachos_BE
        Return Datos.Obtener(Of Despachos_BE)("SELECT codigo_despacho, fecha, glosa, idempresa, codigo_estado, idauditoria FROM despacho WHERE codigo_despacho = @id",
                                              "@id", Kardex_BL.Id(Codigo_Despacho))
    End Function

    ''' <summary>
    ''' The order of steps matters: the INSERT returns the generated code, and it must be on the BE
    ''' before Lineas uses it for every line. An idempresa of 0 becomes the current company through
    ''' NULLIF, and a null state becomes '01'.
    ''' </summary>
    Public Function nuevo(ByVal BE As Despachos_BE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(0, "CREACION")
            BE.Codigo_despacho = l.Insertar("INSERT INTO despacho (fecha, glosa, usuario_creador, idempresa, codigo_estado, idauditoria) VALUES (@Fecha, @Glosa, @u, " &
                                            "COALESCE(NULLIF(@Idempresa, 0), @emp), COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE, "@u", Datos.Usuario(), "@emp", Datos.IdEmpresa()))
            Lineas(l, BE)
            l.Confirmar()
        End Using
        ' Success means the INSERT returned a positive code.
        Return BE.Codigo_despacho > 0
    End Function

    Public Function actualizar(ByVal BE As Despachos_BE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "MODIFICACION")
            ' Only fecha, glosa and the audit id change. The company and the state are kept.
            Dim n = l.Ejecutar("UPDATE despacho SET fecha = @Fecha, glosa = @Glosa, idauditoria = @Idauditoria WHERE codigo_despacho = @Codigo_despacho", Datos.DeBE(BE))
            ' The lines are deleted and written again even when the header UPDATE matched no row.
            l.Ejecutar("DELETE FROM despacho_detalle WHERE codigo_despacho = @id", "@id", BE.Codigo_despacho)
            Lineas(l, BE)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Sub Lineas(l As Datos.Lote, BE As Despachos_BE)
        Dim n = 0
        ' A positive Secuencia on a line is kept, and otherwise the line's position is used: lines
        ' with 0, 0 and 5 are stored as 1, 2 and 5.
        For Each d In If(BE.Detalles, New List(Of Despachos_BE.DetelleBE))
            n += 1
            l.Ejecutar("INSERT INTO despacho_detalle (codigo_despacho, secuencia, codigo_producto, tienda, cantidad, idempresa, glosa_detalle) VALUES (@id, @n, @Codigo_producto, @Tienda, " &
                       "@Cantidad, @idempresa, @glosa_detalle)", Datos.DeBE(d, "@id", BE.Codigo_despacho, "@n", If(d.Secuencia > 0, d.Secuencia, n)))
        Next
    End Sub

    ''' <summary>Annuls the dispatch (state 05).</summary>
    Public Function eliminar(ByVal Codigo_Despacho As Object) As Boolean
        ' A logical delete that keeps the lines; traerDespachos then leaves the dispatch out.
        Return Datos.Ejecutar("UPDATE despacho SET codigo_estado = '05' WHERE codigo_despacho = @id", "@id", Kardex_BL.Id(Codigo_Despacho)) > 0
    End Function

End Class
