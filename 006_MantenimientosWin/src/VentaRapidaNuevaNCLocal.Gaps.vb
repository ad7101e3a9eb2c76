' The credit note ticket that Ticket calls: a dot-matrix note where IsMatricial is "1", the
' electronic ticket otherwise; in an electronic store, with its signed XML.
Partial Public Class VentaRapidaNuevaNCLocal

    Public Sub Imprimir_Ticket(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        If System.Configuration.ConfigurationManager.AppSettings("IsMatricial") = "1" Then
            Imprimir_Nota_Credito_Matricial(NroDoc)
        Else
            Imprimir_Ticket_Electronico(NroDoc, Imprimir)
        End If
        ' An electronic note gets its signed XML as the sale's ticket gets it (SPM.ImprimirTicket).
        If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica") = "1" Then Call New SPM.ImprimirTicket().getValorResumen(NroDoc)
    End Sub

End Class
