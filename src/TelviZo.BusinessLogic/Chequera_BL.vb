''' <summary>Cheques issued on the bank accounts (chequera).</summary>
Public Class Chequera_BL

    ''' <summary>Total amount of the cheques meeting the given SQL filter (e.g. issued, signed and delivered but not yet reconciled).</summary>
    Public Shared Function Obener_Importe(ByVal Filtro As String) As Decimal
        Return CDec(If(Datos.Escalar("SELECT SUM(importe) FROM chequera WHERE 1 = 1" & Datos.Filtro(Filtro)), 0D))
    End Function

End Class
