''' <summary>Brands (table marca) and the brands a worker attends (marca_persona).</summary>
Public Class Marca_BL

    ''' <summary>
    ''' A shared column list, so the lists and Obtener return the same fields that Marca_BE is
    ''' filled from.
    ''' </summary>
    Private Const Columnas As String = "SELECT codigo_marca, marca, abreviado, codigo_estado, flag_marca_tienda, idauditoria FROM marca"

    ''' <summary>Active brands, first a row TODOS when Todos; SoloTienda keeps the store brands (flag_marca_tienda 'S').</summary>
    Public Shared Function Lista_CB(ByVal Todos As Boolean, Optional ByVal SoloTienda As Boolean = False) As DataTable
        Return FamiliaCategoria_BL.Todas(Datos.Tabla(Columnas & " WHERE codigo_estado = '01'" & If(SoloTienda, " AND flag_marca_tienda = 'S'", "") & " ORDER BY marca"), Todos)
    End Function

    ''' <summary>Every brand with the given SQL filter.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object) As DataTable
        ' There is no state filter here, so inactive brands are listed too; the caller's filter
        ' text is appended after WHERE 1 = 1.
        Return Datos.Tabla(Columnas & " WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY marca")
    End Function

    Public Shared Function TraerMarcasPorPersona(ByVal IdPersona As Object) As DataTable
        Return Datos.Tabla("SELECT x.idpersona, x.codigo_marca, x.codigo_marca AS idmarca, m.marca FROM marca_persona x JOIN marca m ON m.codigo_marca = x.codigo_marca WHERE x.idpersona = @p ORDER BY m.marca",
                           "@p", CInt(Val(If(IdPersona, 0))))
    End Function

    Public Shared Function Obtener(ByVal Codigo_Marca As Object, Optional ByVal Flag As Boolean = False) As Marca_BE
        ' A Nothing or non-numeric code becomes 0 through Val, and a missing row gives a new empty
        ' Marca_BE.
        Return If(Datos.Obtener(Of Marca_BE)(Columnas & " WHERE codigo_marca = @c", "@c", CInt(Val(If(Codigo_Marca, 0)))), New Marca_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As Marca_BE, Optional ByVal Flag As Boolean = False) As Boolean
        Using l As New Datos.Lote()
            ' The audit record is made first, in the same batch, so its id can be saved with the
            ' brand.
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' COALESCE gives a brand with no state the state '01'; the id from the insert goes
            ' back into BE and decides the result.
            BE.Codigo_Marca = l.Insertar("INSERT INTO marca (marca, abreviado, codigo_estado, idauditoria) VALUES (@Marca, @Abreviado, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)", Datos.DeBE(BE))
            l.Confirmar()
        End Using
        Return BE.Codigo_Marca > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Marca_BE) As Boolean
        Using l As New Datos.Lote()
            ' The brand's current audit id is passed in, and the id Auditar returns replaces it in
            ' BE before the update stores it.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE marca SET marca = @Marca, abreviado = @Abreviado, codigo_estado = @Codigo_Estado, idauditoria = @IdAuditoria WHERE codigo_marca = @Codigo_Marca", Datos.DeBE(BE))
            ' Products keep their own copy of the brand name, so it is rewritten in the same batch
            ' to carry a rename to them. The result still reflects only the marca update.
            l.Ejecutar("UPDATE producto SET marca = @Marca WHERE codigo_marca = @Codigo_Marca", Datos.DeBE(BE))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
