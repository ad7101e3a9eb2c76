''' <summary>The bank accounts and cash boxes of Cuenta_Banco_BL, for the point-of-sale screens that use this name.
''' Todos True lists inactive ones too.</summary>
Public Class CuentaBanco_BL

    Public Shared Function Lista_CB(ByVal Todos As Boolean, ByVal Filtro As String) As DataTable
        Return If(Todos, Cuenta_Banco_BL.Listar_Todos(Filtro), Cuenta_Banco_BL.Lista_CB(Filtro))
    End Function

    Public Shared Function Lista_CB2(ByVal Todos As Boolean, ByVal Filtro As String) As DataTable
        Return Lista_CB(Todos, Filtro)
    End Function

    Public Shared Function Lista_CB_BandejaCierre(ByVal Todos As Boolean, ByVal Filtro As String) As DataTable
        Return Lista_CB(Todos, Filtro)
    End Function

    ''' <summary>Series of the document held by the point-of-sale boxes meeting the given SQL filter (serie_documento as serie,
    ''' numero_serie, numero_actual) merged with those of documento_serie for the same boxes.</summary>
    Public Shared Function series(ByVal Codigo_Documento As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.codigo_banco, a.cuenta_banco, a.descripcion, a.idsucursal, @doc AS codigo_documento, COALESCE(d.numero_serie, a.numero_serie) AS numero_serie, " &
            "COALESCE(d.serie, a.serie_documento) AS serie, COALESCE(d.numero_actual, a.numero_actual) AS numero_actual FROM cuenta_banco a " &
            "LEFT JOIN (SELECT codigo_banco AS ds_banco, cuenta_banco AS ds_cuenta, numero_serie, serie, numero_actual FROM documento_serie WHERE codigo_documento = @doc) d " &
            "ON d.ds_banco = a.codigo_banco AND d.ds_cuenta = a.cuenta_banco " &
            "WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.codigo_banco, a.cuenta_banco", "@doc", CStr(If(Codigo_Documento, "")))
    End Function

End Class
