''' <summary>Store locations of a product category (ubicacion).</summary>
Public Class Ubicacion_BL

    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT codigo_ubicacion, ubicacion FROM ubicacion WHERE codigo_estado = '01' ORDER BY ubicacion")
    End Function

End Class
