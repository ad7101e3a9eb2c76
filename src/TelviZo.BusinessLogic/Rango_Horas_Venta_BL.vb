''' <summary>The hour ranges the sales reports group by (rango_horas_venta).</summary>
Public Class Rango_Horas_Venta_BL

    Public Shared Function ListarTodos() As DataTable
        Return Datos.Tabla("SELECT idrango, hora_inicio, hora_fin, descripcion FROM rango_horas_venta ORDER BY idrango")
    End Function

End Class
