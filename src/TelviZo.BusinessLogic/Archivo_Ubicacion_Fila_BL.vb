''' <summary>Document archive locations: ubicacion fila (archivo_ubicacion_fila), one level of where archived documents are kept.</summary>
Public Class Archivo_Ubicacion_Fila_BL

    ''' <summary>idubicacion_fila, ubicacion_fila, abreviado; Filtro is given SQL (alias a).</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object) As DataTable
        ' The listing sorts by ubicacion_fila and returns codigo_estado as well; Filtro becomes
        ' extra SQL after WHERE 1 = 1 with alias a.
        Return Datos.Tabla("SELECT a.idubicacion_fila, a.ubicacion_fila, a.abreviado, a.codigo_estado FROM archivo_ubicacion_fila a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.ubicacion_fila")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As Archivo_Ubicacion_Fila_BE
        Return Datos.Obtener(Of Archivo_Ubicacion_Fila_BE)("SELECT idubicacion_fila, ubicacion_fila, abreviado FROM archivo_ubicacion_fila WHERE idubicacion_fila = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_Fila_BE) As Boolean
        ' Only the name and abbreviation are inserted; the key returned by the insert lands in
        ' BE.IdUbicacion_Fila, and a key of zero or less means failure.
        BE.IdUbicacion_Fila = Datos.Insertar("INSERT INTO archivo_ubicacion_fila (ubicacion_fila, abreviado) VALUES (@Ubicacion_Fila, @Abreviado)", Datos.DeBE(BE))
        Return BE.IdUbicacion_Fila > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_Fila_BE) As Boolean
        ' A count of affected rows above zero is the success test.
        Return Datos.Ejecutar("UPDATE archivo_ubicacion_fila SET ubicacion_fila = @Ubicacion_Fila, abreviado = @Abreviado WHERE idubicacion_fila = @IdUbicacion_Fila", Datos.DeBE(BE)) > 0
    End Function

End Class
