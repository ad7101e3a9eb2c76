' The residue the sale screen reads back: what was paid over the total and is not handed back
' as change (change is only given in cash).
Partial Public Class VentaRapidaRetailFormaPago

    Public ReadOnly Property Importe_Residuo As Decimal
        Get
            If SPago > S_Total AndAlso SCambio = 0 Then Return SPago - S_Total
            Return 0
        End Get
    End Property

End Class
