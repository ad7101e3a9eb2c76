''' <summary>Imports the sales quotas of the stores: store code, date, amount (currency and contribution optional).</summary>
Public Class ImportarReposicionesLocalCuota
    Inherits Importar_Excel

    Protected Overrides Sub Definir()
        Text = "Importar cuotas por local"
        ValidarProductos = False
        ' A row without codigo stops the read in Convertir.
        Clave = "codigo"
        Columna("codigo", GetType(String))
        Columna("fecha", GetType(Date))
        Columna("importe", GetType(Decimal))
    End Sub

    ''' <summary>
    ''' Replaces the base product check, so each row is checked only for a date and an amount, and
    ''' any listed row keeps Aceptar disabled.
    ''' </summary>
    Protected Overrides Function Validar(ByVal TB As DataTable) As String
        Dim errores As New System.Text.StringBuilder
        For Each r As DataRow In TB.Rows
            If IsDBNull(r("fecha")) OrElse IsDBNull(r("importe")) Then errores.AppendLine("Local " & CStr(r("codigo")) & ": falta la fecha o el importe")
        Next
        Return errores.ToString()
    End Function
End Class
