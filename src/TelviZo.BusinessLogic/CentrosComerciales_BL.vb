''' <summary>Malls (centro_comercial) where the stores stand.</summary>
Public Class CentrosComerciales_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Rows in state '05' are always left out before the caller's filter is added.
        Return Datos.Tabla("SELECT a.idcentro_comercial, a.centro_comercial, a.codigo_estado FROM centro_comercial a WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY a.centro_comercial")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As CentrosComerciales_BE
        ' Val turns a null or non-numeric id into 0, and when no row matches, an empty entity
        ' comes back instead of Nothing.
        Return If(Datos.Obtener(Of CentrosComerciales_BE)("SELECT * FROM centro_comercial WHERE idcentro_comercial = @id", "@id", CInt(Val(If(Id, 0)))), New CentrosComerciales_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As CentrosComerciales_BE) As Boolean
        ' Only the name is inserted, with no audit step, and the new key is written back into the
        ' entity.
        BE.Idcentro_comercial = Datos.Insertar("INSERT INTO centro_comercial (centro_comercial) VALUES (@Centro_comercial)", Datos.DeBE(BE))
        Return BE.Idcentro_comercial > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As CentrosComerciales_BE) As Boolean
        Return Datos.Ejecutar("UPDATE centro_comercial SET centro_comercial = @Centro_comercial WHERE idcentro_comercial = @Idcentro_comercial", Datos.DeBE(BE)) > 0
    End Function

End Class
