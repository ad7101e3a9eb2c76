''' <summary>Document archive locations: ubicacion almacen (archivo_ubicacion_almacen), one level of where archived documents are kept.</summary>
Public Class Archivo_Ubicacion_Almacen_BL

    ''' <summary>idubicacion_almacen, ubicacion_almacen, abreviado; Filtro is given SQL (alias a).</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object) As DataTable
        ' The filter text is appended after WHERE 1 = 1 and must use alias a; unlike Obtener, the
        ' listing also returns codigo_estado.
        Return Datos.Tabla("SELECT a.idubicacion_almacen, a.ubicacion_almacen, a.abreviado, a.codigo_estado FROM archivo_ubicacion_almacen a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.ubicacion_almacen")
    End Function

    Public Shared Function Obtener(ByVal Id As Object) As Archivo_Ubicacion_Almacen_BE
        ' The id passes through Kardex_BL.Id before it is bound as @id, so callers may hand in the
        ' untyped value they hold.
        Return Datos.Obtener(Of Archivo_Ubicacion_Almacen_BE)("SELECT idubicacion_almacen, ubicacion_almacen, abreviado FROM archivo_ubicacion_almacen WHERE idubicacion_almacen = @id", "@id", Kardex_BL.Id(Id))
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_Almacen_BE) As Boolean
        ' The key returned by the insert is stored back in BE, and Nuevo is True only when that
        ' key is above zero.
        BE.IdUbicacion_Almacen = Datos.Insertar("INSERT INTO archivo_ubicacion_almacen (ubicacion_almacen, abreviado) VALUES (@Ubicacion_Almacen, @Abreviado)", Datos.DeBE(BE))
        Return BE.IdUbicacion_Almacen > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_Almacen_BE) As Boolean
        Return Datos.Ejecutar("UPDATE archivo_ubicacion_almacen SET ubicacion_almacen = @Ubicacion_Almacen, abreviado = @Abreviado WHERE idubicacion_almacen = @IdUbicacion_Almacen", Datos.DeBE(BE)) > 0
    End Function

End Class
