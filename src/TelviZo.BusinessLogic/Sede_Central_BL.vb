''' <summary>The head office the store sends to (sede_central, one row per branch).</summary>
Public Class Sede_Central_BL

    Public Shared Function Obtener() As Sede_Central_BE
        Return If(Datos.Obtener(Of Sede_Central_BE)("SELECT * FROM sede_central WHERE codigo_sucursal = @s OR NOT EXISTS (SELECT 1 FROM sede_central WHERE codigo_sucursal = @s) " &
                                                    "ORDER BY codigo_sucursal", "@s", Datos.IdSucursal()), New Sede_Central_BE)
    End Function

End Class
