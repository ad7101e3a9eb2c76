''' <summary>The consignment customers and the warehouse that holds each one's consigned stock (configuracion_consignacion).</summary>
Public Class ConfiguracionConsignaciones_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Columns come out as quoted upper-case aliases (IDCLIENTE holds idpersona). Annulled rows
        ' (05) are dropped, and the LEFT JOINs keep a row whose person or warehouse is missing,
        ' with a null name.
        Return Datos.Tabla("SELECT a.idsecuencia AS ""IDSECUENCIA"", a.idpersona AS ""IDCLIENTE"", p.persona AS ""PERSONA"", a.numero_identidad AS ""NUMERO_IDENTIDAD"", " &
                           "a.idalmacen AS ""IDALMACEN"", al.almacen AS ""ALMACEN"", a.codigo_estado FROM configuracion_consignacion a LEFT JOIN persona p ON p.idpersona = a.idpersona " &
                           "LEFT JOIN almacen al ON al.idalmacen = a.idalmacen WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY p.persona")
    End Function

    Public Shared Sub Nuevo(ByVal IdPersona As String, ByVal Numero_Identidad As String, ByVal IdAlmacen As String)
        ' The ids arrive as text and pass through Val and CInt, so empty or non-numeric text is
        ' stored as 0. No state is given, so the row takes whatever the column defaults to.
        Datos.Ejecutar("INSERT INTO configuracion_consignacion (idpersona, numero_identidad, idalmacen) VALUES (@p, @n, @a)",
                       "@p", CInt(Val(IdPersona)), "@n", Numero_Identidad, "@a", CInt(Val(IdAlmacen)))
    End Sub

    Public Shared Sub Actualizar(ByVal IdSecuencia As Object, ByVal IdPersona As String, ByVal Numero_Identidad As String, ByVal IdAlmacen As String)
        ' All three fields are overwritten and the row's state is left untouched. A null
        ' IdSecuencia is bound as 0.
        Datos.Ejecutar("UPDATE configuracion_consignacion SET idpersona = @p, numero_identidad = @n, idalmacen = @a WHERE idsecuencia = @id",
                       "@p", CInt(Val(IdPersona)), "@n", Numero_Identidad, "@a", CInt(Val(IdAlmacen)), "@id", CInt(Val(If(IdSecuencia, 0))))
    End Sub

End Class
