''' <summary>The concepts of the expense distribution screens: the same accounting concepts as Concepto_Contable_BL.</summary>
Public Class Concepto_BL

    Public Shared Function Obtener_Cuenta(ByVal Codigo_Concepto As Object, ByVal Anio As Object) As String
        Return Concepto_Contable_BL.Obtener_Cuenta(Codigo_Concepto, Anio)
    End Function

End Class
