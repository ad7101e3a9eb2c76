''' <summary>Sub-lines, the third level of the product family (familia_sublinea: idcategoria, idlinea, idsublinea), with their accounts.</summary>
Public Class FamiliaSubLinea_BL

    Private Const Clave As String = " WHERE idcategoria = @cat AND idlinea = @lin"

    ''' <summary>Active sub-lines of the line (idsublinea, codigo_sublinea, sublinea, abreviado, secuencia_sublinea).</summary>
    Public Shared Function Lista_CB(ByVal IdCategoria As Object, ByVal IdLinea As Object) As DataTable
        ' Only active sub-lines are returned; codigo_sublinea is idsublinea as text.
        Return Datos.Tabla("SELECT idcategoria, idlinea, idsublinea, CAST(idsublinea AS varchar(10)) AS codigo_sublinea, sublinea, abreviado, secuencia_sublinea, codigo_estado " &
                           "FROM familia_sublinea" & Clave & " AND codigo_estado = '01' ORDER BY sublinea", "@cat", CInt(Val(If(IdCategoria, 0))), "@lin", CInt(Val(If(IdLinea, 0))))
    End Function

    Public Shared Function buscaSecuencia(ByVal IdCategoria As Object, ByVal IdLinea As Object, ByVal Secuencia As Object) As Boolean
        ' A sequence is unique only within one line of one category.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM familia_sublinea" & Clave & " AND secuencia_sublinea = @s", "@cat", CInt(Val(If(IdCategoria, 0))),
                                  "@lin", CInt(Val(If(IdLinea, 0))), "@s", CInt(Val(If(Secuencia, 0))))) > 0
    End Function

    Public Shared Function Obtener(ByVal IdCategoria As Object, ByVal IdLinea As Object, ByVal IdSubLinea As Object, Optional ByVal Flag As Boolean = False) As Familia_SubLinea_BE
        ' An empty Familia_SubLinea_BE is returned when no row matches.
        Return If(Datos.Obtener(Of Familia_SubLinea_BE)("SELECT * FROM familia_sublinea" & Clave & " AND idsublinea = @sub", "@cat", CInt(Val(If(IdCategoria, 0))),
                                                       "@lin", CInt(Val(If(IdLinea, 0))), "@sub", CInt(Val(If(IdSubLinea, 0)))), New Familia_SubLinea_BE)
    End Function

    ''' <summary>Adds the sub-line under its line (next idsublinea of the line); returns the new idsublinea.</summary>
    Public Shared Function Nuevo(ByVal BE As Familia_SubLinea_BE, Optional ByVal Flag As Boolean = False) As String
        Using l As New Datos.Lote()
            BE.IdsubLinea = CInt(l.Escalar("SELECT COALESCE(MAX(idsublinea), 0) + 1 FROM familia_sublinea WHERE idcategoria = @Idcategoria AND idlinea = @Idlinea", Datos.DeBE(BE)))
            ' Taken before the INSERT so that its id is stored in the new row.
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' A null Codigo_Estado becomes '01'. The SUNAT class comes from the BE's
            ' IdClase_SUNAT.
            l.Ejecutar("INSERT INTO familia_sublinea (idcategoria, idlinea, idsublinea, sublinea, abreviado, secuencia_sublinea, codigo_estado, usuario_comprador, idclase_sunat, idauditoria) " &
                       "VALUES (@Idcategoria, @Idlinea, @IdsubLinea, @SubLinea, @Abreviado, @Secuencia_sublinea, COALESCE(@Codigo_Estado, '01'), @Usuario_comprador, @IdClase_SUNAT, @IdAuditoria)",
                       Datos.DeBE(BE))
            l.Confirmar()
            Return BE.IdsubLinea.ToString()
        End Using
    End Function

    Public Shared Function Actualiza(ByVal BE As Familia_SubLinea_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE familia_sublinea SET sublinea = @SubLinea, abreviado = @Abreviado, secuencia_sublinea = @Secuencia_sublinea, codigo_estado = @Codigo_Estado, " &
                               "usuario_comprador = @Usuario_comprador, idclase_sunat = @IdClase_SUNAT, idauditoria = @IdAuditoria " &
                               "WHERE idcategoria = @Idcategoria AND idlinea = @Idlinea AND idsublinea = @IdsubLinea", Datos.DeBE(BE))
            ' The rename reaches producto.sublinea through all three product codes, in the same
            ' Lote. Only the first UPDATE's count decides the result.
            l.Ejecutar("UPDATE producto SET sublinea = @SubLinea WHERE codigo_categoria = @Idcategoria AND codigo_linea = @Idlinea AND codigo_sublinea = @IdsubLinea", Datos.DeBE(BE))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Public Shared Function ActualizaCuentaSubLinea(ByVal BE As Familia_SubLinea_BE) As Boolean
        ' Updates only the accounts and plan, with no Lote and no audit entry.
        Return Datos.Ejecutar("UPDATE familia_sublinea SET cuenta_activo = @Cuenta_activo, cuenta_compra = @Cuenta_compra, cuenta_venta = @Cuenta_venta, cuenta_gasto = @Cuenta_gasto, " &
                              "cuenta_costo = @Cuenta_costo, idplancontable = @Idplancontable WHERE idcategoria = @Idcategoria AND idlinea = @Idlinea AND idsublinea = @IdsubLinea", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function traerCuentaSublinea(ByVal IdCategoria As Object, ByVal IdLinea As Object, ByVal IdSubLinea As Object) As DataTable
        ' Nulls come back as '' for accounts and 0 for the plan.
        Return Datos.Tabla("SELECT idcategoria, idlinea, idsublinea, COALESCE(cuenta_activo, '') AS cuenta_activo, COALESCE(cuenta_compra, '') AS cuenta_compra, " &
                           "COALESCE(cuenta_venta, '') AS cuenta_venta, COALESCE(cuenta_gasto, '') AS cuenta_gasto, COALESCE(cuenta_costo, '') AS cuenta_costo, " &
                           "COALESCE(idplancontable, 0) AS idplancontable FROM familia_sublinea" & Clave & " AND idsublinea = @sub",
                           "@cat", CInt(Val(If(IdCategoria, 0))), "@lin", CInt(Val(If(IdLinea, 0))), "@sub", CInt(Val(If(IdSubLinea, 0))))
    End Function

    ''' <summary>Sub-lines of the line (the one given, or every one when IdSubLinea is 0).</summary>
    Public Shared Function Contar_Registro(ByVal IdCategoria As Object, ByVal IdLinea As Object, ByVal IdSubLinea As Object) As Integer
        ' An IdSubLinea of 0 counts every sub-line of the line; otherwise the result is 1 or 0.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM familia_sublinea" & Clave & " AND (@sub = 0 OR idsublinea = @sub)", "@cat", CInt(Val(If(IdCategoria, 0))),
                                  "@lin", CInt(Val(If(IdLinea, 0))), "@sub", CInt(Val(If(IdSubLinea, 0)))))
    End Function

    Public Shared Function Elimina(ByVal IdCategoria As Object, ByVal IdLinea As Object, ByVal IdSubLinea As Object) As Boolean
        ' Deletes only the sub-line row.
        Return Datos.Ejecutar("DELETE FROM familia_sublinea" & Clave & " AND idsublinea = @sub", "@cat", CInt(Val(If(IdCategoria, 0))),
                              "@lin", CInt(Val(If(IdLinea, 0))), "@sub", CInt(Val(If(IdSubLinea, 0)))) > 0
    End Function

End Class
