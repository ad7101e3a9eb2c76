''' <summary>Accounting concepts (concepto_contable) and the account each takes in a year (concepto_contable_cuenta).</summary>
Public Class Concepto_Contable_BL

    ''' <summary>The concept's account in the year; "" when none.</summary>
    Public Shared Function Obtener_Cuenta(ByVal Codigo_Concepto As Object, ByVal Anio As Object) As String
        Return CStr(If(Datos.Escalar("SELECT cuenta FROM concepto_contable_cuenta WHERE codigo_concepto = @c AND anio = @a",
                                     "@c", CInt(Val(If(Codigo_Concepto, 0))), "@a", CInt(Val(If(Anio, 0)))), ""))
    End Function

End Class
