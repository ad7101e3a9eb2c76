''' <summary>Kinds of cash movement of the register (tipo_movimiento_caja: I ingreso, S salida).</summary>
Public Class Tipo_Movimiento_Caja_BL

    Public Shared Function Lista_CB(ByVal Tipo As Object) As DataTable
        Return Datos.Tabla("SELECT codigo_tipo_movimientocaja, tipo_movimientocaja, tipo, codigo_forma_pagoventa FROM tipo_movimiento_caja WHERE codigo_estado = '01' " &
                           "AND (@t = '' OR tipo = @t) ORDER BY codigo_tipo_movimientocaja", "@t", CStr(If(IsDBNull(Tipo), "", If(Tipo, ""))))
    End Function

End Class
