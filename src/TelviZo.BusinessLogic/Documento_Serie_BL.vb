''' <summary>Series of each document type per branch and company, with their running number (table documento_serie).
''' SeriesDocumento_BL serves the same table to the screens that use that name.</summary>
Public Class Documento_Serie_BL

    Friend Const Columnas As String = "a.codigo_documento, a.numero_serie, a.serie, a.idsucursal, a.idempresa, a.numero_actual, a.numero_items, a.abreviado, " &
        "a.flag_predeterminado, a.tipo_impresion, a.idplantilla, a.cuenta_banco, a.codigo_banco, a.codigo_estado, a.idauditoria"

    ''' <summary>Active series of the document (numero_serie, serie, numero_actual ..., archivo: the layout of its print
    ''' template), preferred first; Filtro is given SQL over alias a; IdEmpresa 0 means any company. The document may come quoted
    ''' as for SQL text ('003', as the quick sale's payment by credit note gives it).</summary>
    Public Shared Function Lista_CB(ByVal Codigo_Documento As String, ByVal Filtro As String, ByVal IdEmpresa As Object) As DataTable
        Return Datos.Tabla("SELECT " & Columnas & ", (SELECT p.archivo FROM plantilla p WHERE p.idplantilla = a.idplantilla) AS archivo FROM documento_serie a WHERE a.codigo_documento = @doc AND a.codigo_estado = '01' " &
                           "AND (@e = 0 OR a.idempresa = @e)" & Datos.Filtro(Filtro) & " ORDER BY a.flag_predeterminado DESC, a.numero_serie",
                           "@doc", Replace(Codigo_Documento, "'", ""), "@e", CInt(Val(If(IdEmpresa, 0))))
    End Function

    ''' <summary>The series filled (NumeroActual is the last number used: the next document takes NumeroActual + 1);
    ''' an empty entity when there is none. IdEmpresa 0 means any company.</summary>
    Public Shared Function traerSerie(ByVal Codigo_Documento As String, ByVal Numero_Serie As Object, ByVal IdEmpresa As Object) As Documento_Serie_BE
        Return Llenar(Datos.Tabla("SELECT " & Columnas & " FROM documento_serie a WHERE a.codigo_documento = @doc AND a.numero_serie = @s " &
                                  "AND (@e = 0 OR a.idempresa = @e) ORDER BY a.flag_predeterminado DESC",
                                  "@doc", Codigo_Documento, "@s", CInt(Val(If(Numero_Serie, 0))), "@e", CInt(Val(If(IdEmpresa, 0)))))
    End Function

    ''' <summary>The same lookup, for the local (point of sale) database, which is the one General.Conexion() names.</summary>
    Public Shared Function traerSerieLocal(ByVal Codigo_Documento As String, ByVal Numero_Serie As Object, ByVal IdEmpresa As Object) As Documento_Serie_BE
        Return traerSerie(Codigo_Documento, Numero_Serie, IdEmpresa)
    End Function

    ''' <summary>The preferred series of the document for the branch whose warehouse is IdAlmacen.</summary>
    Public Shared Function traerSerieElectronica(ByVal Codigo_Documento As String, ByVal IdAlmacen As Object, ByVal IdEmpresa As Object) As Documento_Serie_BE
        Return Llenar(Datos.Tabla("SELECT " & Columnas & " FROM documento_serie a WHERE a.codigo_documento = @doc AND a.codigo_estado = '01' " &
                                  "AND a.idsucursal IN (SELECT s.idsucursal FROM m_sucursales s WHERE s.idalmacen = @alm) AND (@e = 0 OR a.idempresa = @e) " &
                                  "ORDER BY a.flag_predeterminado DESC, a.numero_serie",
                                  "@doc", Codigo_Documento, "@alm", CInt(Val(If(IdAlmacen, 0))), "@e", CInt(Val(If(IdEmpresa, 0)))))
    End Function

    ''' <summary>The first series of the document that meets the given SQL filter; an empty entity when none.</summary>
    Public Shared Function buscarSeriePorDocumento(ByVal Codigo_Documento As String, ByVal Filtro As String) As Documento_Serie_BE
        Return Llenar(Datos.Tabla("SELECT " & Columnas & " FROM documento_serie a WHERE a.codigo_documento = @doc" & Datos.Filtro(Filtro) &
                                  " ORDER BY a.flag_predeterminado DESC, a.numero_serie", "@doc", Codigo_Documento))
    End Function

    Public Shared Function Nuevo(ByVal BE As Documento_Serie_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        Return Datos.Ejecutar("INSERT INTO documento_serie (codigo_documento, numero_serie, serie, idsucursal, idempresa, numero_actual, numero_items, abreviado, " &
            "flag_predeterminado, tipo_impresion, idplantilla, cuenta_banco, codigo_banco, codigo_estado, idauditoria) VALUES (@Codigo_documento, @NumeroSerie, " &
            "@serie, @Idsucursal, @Idempresa, @NumeroActual, @NumeroItems, @Abreviado, COALESCE(@Flag_predeterminado, 'N'), @Tipo_impresion, @Idplantilla, " &
            "@cuenta_banco, @Codigo_banco, COALESCE(@CodigoEstado, '01'), @IdAuditoria)", Datos.DeBE(BE, "@serie", Format(BE.NumeroSerie, "000"))) > 0
    End Function

    Public Shared Function actualiza(ByVal BE As Documento_Serie_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE documento_serie SET idsucursal = @Idsucursal, idempresa = @Idempresa, numero_actual = @NumeroActual, numero_items = @NumeroItems, " &
            "abreviado = @Abreviado, flag_predeterminado = @Flag_predeterminado, tipo_impresion = @Tipo_impresion, idplantilla = @Idplantilla, cuenta_banco = @cuenta_banco, " &
            "codigo_banco = @Codigo_banco, codigo_estado = COALESCE(@CodigoEstado, codigo_estado), idauditoria = @IdAuditoria WHERE codigo_documento = @Codigo_documento AND numero_serie = @NumeroSerie",
            Datos.DeBE(BE)) > 0
    End Function

    Private Shared Function Llenar(ByVal dt As DataTable) As Documento_Serie_BE
        Dim BE As New Documento_Serie_BE
        If dt.Rows.Count = 0 Then Return BE
        Dim r = dt.Rows(0)
        Datos.Llenar(r, BE)
        BE.NumeroSerie = CInt(r("numero_serie"))
        BE.NumeroActual = If(IsDBNull(r("numero_actual")), 0, CInt(r("numero_actual")))
        BE.NumeroItems = If(IsDBNull(r("numero_items")), 0, CInt(r("numero_items")))
        BE.CodigoEstado = If(IsDBNull(r("codigo_estado")), Nothing, CStr(r("codigo_estado")))
        Return BE
    End Function

    ''' <summary>Takes the series' next number (numero_actual + 1, moving the series on to it), in the lote that saves the document.</summary>
    Friend Shared Function Siguiente(ByVal l As Datos.Lote, ByVal Codigo_Documento As String, ByVal Numero_Serie As Integer) As Integer
        Return CInt(l.Escalar("UPDATE documento_serie SET numero_actual = COALESCE(numero_actual, 0) + 1 WHERE codigo_documento = @doc AND numero_serie = @s RETURNING numero_actual",
                              "@doc", Codigo_Documento, "@s", Numero_Serie))
    End Function

    ''' <summary>Moves the series on to Numero when a document used it (never back), in the lote that saves the document.</summary>
    Friend Shared Sub Avanzar(ByVal l As Datos.Lote, ByVal Codigo_Documento As String, ByVal Numero_Serie As Integer, ByVal Numero As Integer)
        l.Ejecutar("UPDATE documento_serie SET numero_actual = @n WHERE codigo_documento = @d AND numero_serie = @s AND COALESCE(numero_actual, 0) < @n",
                   "@n", Numero, "@d", Codigo_Documento, "@s", Numero_Serie)
    End Sub

End Class
