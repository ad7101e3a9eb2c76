''' <summary>Document archive locations: ubicacion zona (archivo_ubicacion_zona), one level of where archived documents are kept.</summary>
Public Class Archivo_Ubicacion_Zona_BL

    ''' <summary>idubicacion_zona, ubicacion_zona, abreviado; Filtro is given SQL (alias a).</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object) As DataTable
        ' Sorted by ubicacion_zona; codigo_estado is returned for the list only, and the Filtro
        ' SQL follows WHERE 1 = 1 using alias a.
        Return Datos.Tabla("SELECT a.idubicacion_zona, a.ubicacion_zona, a.abreviado, a.codigo_estado FROM archivo_ubicacion_zona a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.ubicacion_zona")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As Archivo_Ubicacion_Zona_BE
        Return Datos.Obtener(Of Archivo_Ubicacion_Zona_BE)("SELECT idubicacion_zona, ubicacion_zona, abreviado FROM archivo_ubicacion_zona WHERE idubicacion_zona = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_Zona_BE) As Boolean
        ' The insert's returned key is written into BE.IdUbicacion_Zona before the test, so the
        ' caller can use it right after a True result.
        BE.IdUbicacion_Zona = Datos.Insertar("INSERT INTO archivo_ubicacion_zona (ubicacion_zona, abreviado) VALUES (@Ubicacion_Zona, @Abreviado)", Datos.DeBE(BE))
        Return BE.IdUbicacion_Zona > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_Zona_BE) As Boolean
        ' Name and abbreviation are both overwritten from BE for the row whose key is
        ' IdUbicacion_Zona; when no row matches the result is False.
        Return Datos.Ejecutar("UPDATE archivo_ubicacion_zona SET ubicacion_zona = @Ubicacion_Zona, abreviado = @Abreviado WHERE idubicacion_zona = @IdUbicacion_Zona", Datos.DeBE(BE)) > 0
    End Function

End Class
