''' <summary>Units of each colour a store takes (reposicion_local_color).</summary>
Public Class ReposicionesLocalColor_BL

    ''' <summary>
    ''' When no row matches, a new empty entity is returned, so callers never get Nothing.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdLocal_Color As Integer) As ReposicionesLocalColor_BE
        Return If(Datos.Obtener(Of ReposicionesLocalColor_BE)("SELECT * FROM reposicion_local_color WHERE idlocal_color = @id", "@id", IdLocal_Color), New ReposicionesLocalColor_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As ReposicionesLocalColor_BE) As Boolean
        ' The new id is kept on BE.IdLocal_Color, and a value of 0 or less reports failure.
        BE.IdLocal_Color = Datos.Insertar("INSERT INTO reposicion_local_color (idlocal, idcolor, cantidad) VALUES (@IdLocal, @IdColor, @Cantidad)", Datos.DeBE(BE))
        Return BE.IdLocal_Color > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ReposicionesLocalColor_BE) As Boolean
        ' Returns True only when a row with that id was changed.
        Return Datos.Ejecutar("UPDATE reposicion_local_color SET idlocal = @IdLocal, idcolor = @IdColor, cantidad = @Cantidad WHERE idlocal_color = @IdLocal_Color", Datos.DeBE(BE)) > 0
    End Function

End Class
