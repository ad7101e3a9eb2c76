''' <summary>Budget items (partida: I ingreso, E egreso) and the account each takes in a year (partida_cuenta).</summary>
Public Class Partida_BL

    ''' <summary>Active items of the kind (I/E; "" all): partida, descripcion.</summary>
    Public Shared Function Lista_CB(ByVal Tipo As String) As DataTable
        Return Datos.Tabla("SELECT partida, descripcion, tipo FROM partida WHERE codigo_estado = '01' AND (tipo = @t OR COALESCE(@t, '') = '') ORDER BY partida", "@t", If(Tipo, ""))
    End Function

    ''' <summary>The item's account in the year; "" when none.</summary>
    Public Shared Function Obtener_Cuenta(ByVal Partida As Object, ByVal Anio As Object) As String
        Return CStr(If(Datos.Escalar("SELECT cuenta FROM partida_cuenta WHERE partida = @p AND anio = @a", "@p", CStr(If(Partida, "")).Trim(), "@a", CInt(Val(If(Anio, 0)))), ""))
    End Function

End Class
