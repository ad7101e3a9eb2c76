''' <summary>Document archive locations: ubicacion (archivo_ubicacion), one level of where archived documents are kept.</summary>
Public Class Archivo_Ubicacion_BL

    ''' <summary>idubicacion, ubicacion, abreviado; Filtro is given SQL (alias a).</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object) As DataTable
        ' Filter text is concatenated straight after WHERE 1 = 1 using alias a; results sort by
        ' ubicacion and include codigo_estado.
        Return Datos.Tabla("SELECT a.idubicacion, a.ubicacion, a.abreviado, a.codigo_estado FROM archivo_ubicacion a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.ubicacion")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As Archivo_Ubicacion_BE
        ' Reads a single row by its key; codigo_estado is not selected here, so the returned
        ' entity does not carry it.
        Return Datos.Obtener(Of Archivo_Ubicacion_BE)("SELECT idubicacion, ubicacion, abreviado FROM archivo_ubicacion WHERE idubicacion = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_BE) As Boolean
        BE.IdUbicacion = Datos.Insertar("INSERT INTO archivo_ubicacion (ubicacion, abreviado) VALUES (@Ubicacion, @Abreviado)", Datos.DeBE(BE))
        Return BE.IdUbicacion > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_BE) As Boolean
        ' Returns True only when at least one row matched IdUbicacion.
        Return Datos.Ejecutar("UPDATE archivo_ubicacion SET ubicacion = @Ubicacion, abreviado = @Abreviado WHERE idubicacion = @IdUbicacion", Datos.DeBE(BE)) > 0
    End Function

End Class
