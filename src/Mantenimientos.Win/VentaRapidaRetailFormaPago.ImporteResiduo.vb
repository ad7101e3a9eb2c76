' The residue the sale screen reads back: what was paid over the total and is not handed back
' as change (change is only given in cash).
Partial Public Class VentaRapidaRetailFormaPago

    ''' <summary>The dialog charges the document's total: the total it is given in cents, as the sale stores it (away from zero), before
    ''' the Load handler shows it; so the change (what is paid over it) and the cash kept net to the document (a total of 203.065, stored as
    ''' 203.07, paid with 210 gave the change 6.94).</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        S_Total = Math.Round(S_Total, 2, MidpointRounding.AwayFromZero)
        MyBase.OnLoad(e)
    End Sub

    Public ReadOnly Property Importe_Residuo As Decimal
        Get
            If SPago > S_Total AndAlso SCambio = 0 Then Return SPago - S_Total
            Return 0
        End Get
    End Property

End Class
