''' <summary>
''' The search of credit notes at the head office that FacturaBoletaNotaCreditoRemoto opens: the
''' document search FacturaBoletaRemoto kept to code "003", on the connection the caller sets in Con.
''' The caller reads Tag "1" and then Numero_Serie, Numero_Documento, Codigo_Documento and FlagDocManual.
''' </summary>
Public Class NotaCreditoRemoto
    Inherits FacturaBoletaRemoto

    Public Sub New()
        MyBase.New()
        Codigo_Documento = "003"
        Me.Text = "Nota de Credito - Remoto"
    End Sub

End Class
