''' <summary>Currencies (table moneda: 01 soles, 02 dollars ...).</summary>
Public Class Moneda_BL

    ''' <summary>Currencies (codigo_moneda, moneda, abreviado, moneda_reporte).</summary>
    Public Function traerMonedas() As DataTable
        ' Returns only active currencies, ordered by code. These are instance methods, so callers
        ' need a Moneda_BL object.
        Return Datos.Tabla("SELECT codigo_moneda, moneda, abreviado, moneda_reporte FROM moneda WHERE codigo_estado = '01' ORDER BY codigo_moneda")
    End Function

    Public Function traerMonedaPorID(ByVal Codigo_Moneda As Object) As Moneda_BE
        ' The code is matched as text, with Nothing becoming an empty string; no row gives an
        ' empty Moneda_BE.
        Return If(Datos.Obtener(Of Moneda_BE)("SELECT codigo_moneda, moneda, abreviado, moneda_reporte FROM moneda WHERE codigo_moneda = @c", "@c", CStr(If(Codigo_Moneda, ""))),
                  New Moneda_BE)
    End Function

End Class
