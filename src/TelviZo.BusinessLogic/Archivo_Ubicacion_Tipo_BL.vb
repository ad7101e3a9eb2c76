''' <summary>Document archive locations: ubicacion tipo (archivo_ubicacion_tipo), one level of where archived documents are kept.</summary>
Public Class Archivo_Ubicacion_Tipo_BL

    ''' <summary>idubicacion_tipo, ubicacion_tipo, abreviado; Filtro is given SQL (alias a).</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object) As DataTable
        ' Rows come out in ubicacion_tipo order with their codigo_estado; whatever Filtro yields
        ' is placed after WHERE 1 = 1 against alias a.
        Return Datos.Tabla("SELECT a.idubicacion_tipo, a.ubicacion_tipo, a.abreviado, a.codigo_estado FROM archivo_ubicacion_tipo a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.ubicacion_tipo")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As Archivo_Ubicacion_Tipo_BE
        ' Kardex_BL.Id turns the object id into the value bound to @id; only the key, name and
        ' abbreviation are read back.
        Return Datos.Obtener(Of Archivo_Ubicacion_Tipo_BE)("SELECT idubicacion_tipo, ubicacion_tipo, abreviado FROM archivo_ubicacion_tipo WHERE idubicacion_tipo = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_Tipo_BE) As Boolean
        ' After the insert BE.IdUbicacion_Tipo holds the new key, which Nuevo checks to be above
        ' zero.
        BE.IdUbicacion_Tipo = Datos.Insertar("INSERT INTO archivo_ubicacion_tipo (ubicacion_tipo, abreviado) VALUES (@Ubicacion_Tipo, @Abreviado)", Datos.DeBE(BE))
        Return BE.IdUbicacion_Tipo > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_Tipo_BE) As Boolean
        Return Datos.Ejecutar("UPDATE archivo_ubicacion_tipo SET ubicacion_tipo = @Ubicacion_Tipo, abreviado = @Abreviado WHERE idubicacion_tipo = @IdUbicacion_Tipo", Datos.DeBE(BE)) > 0
    End Function

End Class
