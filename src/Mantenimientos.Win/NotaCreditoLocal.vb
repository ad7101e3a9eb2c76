''' <summary>
''' The search of this store's credit notes that FacturaBoletaNotaCreditoLocal opens: the document
''' search FacturaBoletaLocal kept to code "003" (the only code its caller opens it for). The caller
''' reads Tag "1" and then Codigo_Documento, Documento and FlagDocManual of the row picked.
''' </summary>
Public Class NotaCreditoLocal
    Inherits FacturaBoletaLocal

    Public Sub New()
        MyBase.New()
        Codigo_Documento = "003"
        Me.Text = "Nota de Credito - Local"
    End Sub

End Class
