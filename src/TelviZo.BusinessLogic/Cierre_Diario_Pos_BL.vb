''' <summary>The point of sale's daily closing (cierre_diario_pos).</summary>
Public Class Cierre_Diario_Pos_BL

    ''' <summary>How many closings the branch has on the day (0: the day is open).</summary>
    Public Shared Function Contar_Registro(ByVal Fecha As Date) As Integer
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM cierre_diario_pos WHERE fecha = @f AND idsucursal = @s", "@f", Fecha.Date, "@s", Datos.IdSucursal()))
    End Function

End Class
