''' <summary>Document archive locations: ubicacion area (archivo_ubicacion_area), one level of where archived documents are kept.</summary>
Public Class Archivo_Ubicacion_Area_BL

    ''' <summary>idubicacion_area, ubicacion_area, abreviado; Filtro is given SQL (alias a).</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object) As DataTable
        ' Rows are ordered by ubicacion_area; any filter is appended as SQL text after WHERE 1 = 1
        ' and refers to the table as a.
        Return Datos.Tabla("SELECT a.idubicacion_area, a.ubicacion_area, a.abreviado, a.codigo_estado FROM archivo_ubicacion_area a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.ubicacion_area")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As Archivo_Ubicacion_Area_BE
        Return Datos.Obtener(Of Archivo_Ubicacion_Area_BE)("SELECT idubicacion_area, ubicacion_area, abreviado FROM archivo_ubicacion_area WHERE idubicacion_area = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_Area_BE) As Boolean
        ' BE receives the key the insert returns, so after a True result it already carries its
        ' IdUbicacion_Area.
        BE.IdUbicacion_Area = Datos.Insertar("INSERT INTO archivo_ubicacion_area (ubicacion_area, abreviado) VALUES (@Ubicacion_Area, @Abreviado)", Datos.DeBE(BE))
        Return BE.IdUbicacion_Area > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_Area_BE) As Boolean
        ' The UPDATE is matched on IdUbicacion_Area taken from BE; Actualiza is False when no row
        ' has that key.
        Return Datos.Ejecutar("UPDATE archivo_ubicacion_area SET ubicacion_area = @Ubicacion_Area, abreviado = @Abreviado WHERE idubicacion_area = @IdUbicacion_Area", Datos.DeBE(BE)) > 0
    End Function

End Class
