''' <summary>The point of sale's settings of this branch (parametro_punto_venta).</summary>
Public Class Parametro_Punto_Venta_BL

    ''' <summary>The branch's settings; Central asks for the head office's (the branch whose flag_central is S). An empty entity when none.</summary>
    Public Shared Function Obtener(ByVal Central As Boolean) As Parametro_Punto_Venta_BE
        Return If(Datos.Obtener(Of Parametro_Punto_Venta_BE)("SELECT * FROM parametro_punto_venta WHERE (@c AND flag_central = 'S') OR (NOT @c AND idsucursal = @s) ORDER BY idsucursal",
                                                            "@c", Central, "@s", Datos.IdSucursal()), New Parametro_Punto_Venta_BE)
    End Function

End Class
