''' <summary>Lines, the second level of the product family (familia_linea: idcategoria, idlinea), with their accounts.</summary>
Public Class FamiliaLinea_BL

    ''' <summary>
    ''' The inner join with familia_categoria supplies the category name and leaves out lines whose
    ''' category row is missing. Listar_Todos in Familia_Linea_BL reuses this text, as do the lists
    ''' below.
    ''' </summary>
    Friend Const Columnas As String = "SELECT l.idcategoria, CAST(l.idcategoria AS varchar(10)) AS codigo_categoria, c.categoria, l.idlinea, CAST(l.idlinea AS varchar(10)) AS codigo_linea, " &
        "l.linea, l.abreviado, l.secuencia_linea, l.codigo_estado, l.idfamilia_sunat, l.usuario_comprador, l.idauditoria FROM familia_linea l " &
        "JOIN familia_categoria c ON c.idcategoria = l.idcategoria"

    ''' <summary>Active lines of the category, first a row TODOS when Todos.</summary>
    Public Shared Function Lista_CB(ByVal IdCategoria As Object, Optional ByVal Todos As Boolean = False) As DataTable
        ' Lines are restricted to one category; Nothing or "" becomes 0 and matches only
        ' idcategoria 0.
        Return FamiliaCategoria_BL.Todas(Datos.Tabla(Columnas & " WHERE l.codigo_estado = '01' AND l.idcategoria = @cat ORDER BY l.linea", "@cat", CInt(Val(If(IdCategoria, 0)))), Todos)
    End Function

    ''' <summary>Active lines of the category (of every category when it is 0 or empty), first a row TODOS when Todos.</summary>
    Public Shared Function Lista_CB2(ByVal IdCategoria As Object, ByVal Flag As Boolean, ByVal Todos As Boolean) As DataTable
        ' When @cat is 0 the first test is true, so every category's lines are returned, sorted by
        ' category and then line.
        Return FamiliaCategoria_BL.Todas(Datos.Tabla(Columnas & " WHERE l.codigo_estado = '01' AND (@cat = 0 OR l.idcategoria = @cat) ORDER BY c.categoria, l.linea",
                                                     "@cat", CInt(Val(If(IdCategoria, 0)))), Todos)
    End Function

    ''' <summary>Every line, active or not, with the given SQL filter (its columns unqualified: linea, idcategoria ...).</summary>
    Public Shared Function Lista_Todas_CB(ByVal Filtro As Object, Optional ByVal Todos As Boolean = False) As DataTable
        ' The subquery x exposes the columns without their l. and c. prefixes, so the filter text
        ' can use plain names such as linea.
        Return FamiliaCategoria_BL.Todas(Datos.Tabla("SELECT * FROM (" & Columnas & ") x WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY x.categoria, x.linea"), Todos)
    End Function

    Public Shared Function Lista_Todas_Lineas(ByVal Filtro As Object, Optional ByVal Todos As Boolean = False) As DataTable
        Return Lista_Todas_CB(Filtro, Todos)
    End Function

    Public Shared Function buscaSecuencia(ByVal IdCategoria As Object, ByVal Secuencia As Object) As Boolean
        ' A sequence is unique only within the category; the same number in another category does
        ' not count.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM familia_linea WHERE idcategoria = @cat AND secuencia_linea = @s", "@cat", CInt(Val(If(IdCategoria, 0))), "@s", CInt(Val(If(Secuencia, 0))))) > 0
    End Function

    Public Shared Function Obtener(ByVal IdCategoria As Object, ByVal IdLinea As Object, Optional ByVal Flag As Boolean = False) As Familia_Linea_BE
        ' An empty Familia_Linea_BE is returned when no row matches.
        Return If(Datos.Obtener(Of Familia_Linea_BE)("SELECT * FROM familia_linea WHERE idcategoria = @cat AND idlinea = @lin", "@cat", CInt(Val(If(IdCategoria, 0))),
                                                    "@lin", CInt(Val(If(IdLinea, 0)))), New Familia_Linea_BE)
    End Function

    ''' <summary>Adds the line under its category (next idlinea of the category); returns the new idlinea ("" when not saved).</summary>
    Public Shared Function Nuevo(ByVal BE As Familia_Linea_BE, Optional ByVal Flag As Boolean = False) As String
        Using l As New Datos.Lote()
            BE.Idlinea = CInt(l.Escalar("SELECT COALESCE(MAX(idlinea), 0) + 1 FROM familia_linea WHERE idcategoria = @cat", "@cat", BE.Idcategoria))
            ' The audit id is needed before the INSERT because the row stores it.
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' A null Codigo_Estado becomes '01'.
            l.Ejecutar("INSERT INTO familia_linea (idcategoria, idlinea, linea, abreviado, secuencia_linea, codigo_estado, usuario_comprador, idfamilia_sunat, idauditoria) " &
                       "VALUES (@Idcategoria, @Idlinea, @Linea, @Abreviado, @Secuencia_linea, COALESCE(@Codigo_Estado, '01'), @Usuario_comprador, @IdFamilia_SUNAT, @IdAuditoria)", Datos.DeBE(BE))
            l.Confirmar()
            Return BE.Idlinea.ToString()
        End Using
    End Function

    Public Shared Function Actualiza(ByVal BE As Familia_Linea_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE familia_linea SET linea = @Linea, abreviado = @Abreviado, secuencia_linea = @Secuencia_linea, codigo_estado = @Codigo_Estado, " &
                               "usuario_comprador = @Usuario_comprador, idfamilia_sunat = @IdFamilia_SUNAT, idauditoria = @IdAuditoria WHERE idcategoria = @Idcategoria AND idlinea = @Idlinea", Datos.DeBE(BE))
            ' The rename reaches producto.linea through codigo_categoria and codigo_linea. Only
            ' the first UPDATE's count is returned.
            l.Ejecutar("UPDATE producto SET linea = @Linea WHERE codigo_categoria = @Idcategoria AND codigo_linea = @Idlinea", Datos.DeBE(BE))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Public Shared Function ActualizaCuentaLinea(ByVal BE As Familia_Linea_BE) As Boolean
        ' Updates only the accounts and plan, with no Lote and no audit entry.
        Return Datos.Ejecutar("UPDATE familia_linea SET cuenta_activo = @Cuenta_activo, cuenta_compra = @Cuenta_compra, cuenta_venta = @Cuenta_venta, cuenta_gasto = @Cuenta_gasto, " &
                              "cuenta_costo = @Cuenta_costo, idplancontable = @Idplancontable WHERE idcategoria = @Idcategoria AND idlinea = @Idlinea", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function traerCuentaLinea(ByVal IdCategoria As Object, ByVal IdLinea As Object) As DataTable
        ' Missing accounts come back as '' and a missing plan as 0.
        Return Datos.Tabla("SELECT idcategoria, idlinea, COALESCE(cuenta_activo, '') AS cuenta_activo, COALESCE(cuenta_compra, '') AS cuenta_compra, COALESCE(cuenta_venta, '') AS cuenta_venta, " &
                           "COALESCE(cuenta_gasto, '') AS cuenta_gasto, COALESCE(cuenta_costo, '') AS cuenta_costo, COALESCE(idplancontable, 0) AS idplancontable FROM familia_linea " &
                           "WHERE idcategoria = @cat AND idlinea = @lin", "@cat", CInt(Val(If(IdCategoria, 0))), "@lin", CInt(Val(If(IdLinea, 0))))
    End Function

    ''' <summary>Lines of the category (the one given, or every one when IdLinea is 0).</summary>
    Public Shared Function Contar_Registro(ByVal IdCategoria As Object, ByVal IdLinea As Object) As Integer
        ' An IdLinea of 0 counts every line of the category; otherwise the result is 1 or 0.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM familia_linea WHERE idcategoria = @cat AND (@lin = 0 OR idlinea = @lin)", "@cat", CInt(Val(If(IdCategoria, 0))), "@lin", CInt(Val(If(IdLinea, 0)))))
    End Function

    Public Shared Function Elimina(ByVal IdCategoria As Object, ByVal IdLinea As Object) As Boolean
        ' Deletes only the line row; sub-lines and products are not changed here.
        Return Datos.Ejecutar("DELETE FROM familia_linea WHERE idcategoria = @cat AND idlinea = @lin", "@cat", CInt(Val(If(IdCategoria, 0))), "@lin", CInt(Val(If(IdLinea, 0)))) > 0
    End Function

End Class
