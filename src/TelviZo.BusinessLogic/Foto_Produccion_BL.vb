''' <summary>Photos of the development orders (foto_produccion).</summary>
Public Class Foto_Produccion_BL

    Public Shared Function Obtener(ByVal IdFoto As Integer) As foto_produccion_be
        ' An unknown id yields a new, empty entity instead of Nothing.
        Return If(Datos.Obtener(Of foto_produccion_be)("SELECT idfoto, image, idauditoria FROM foto_produccion WHERE idfoto = @id", "@id", IdFoto), New foto_produccion_be)
    End Function

End Class
