''' <summary>The dispatch of a transfer as the returns to the distribution centre (DevolucionCD) open it: TransferenciaTiendaEdit
''' (same members, same designer, same saving).</summary>
Public Class DevolucionCDEdit
    Inherits TransferenciaTiendaEdit

    Public Sub New()
        MyBase.New()
        Me.Text = "Devolución al CD"
    End Sub
End Class
