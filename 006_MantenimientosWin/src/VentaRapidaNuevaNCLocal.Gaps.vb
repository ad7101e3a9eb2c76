' The credit note ticket that Ticket calls: a dot-matrix note where IsMatricial is "1", the
' electronic ticket otherwise.
Partial Public Class VentaRapidaNuevaNCLocal

    Public Sub Imprimir_Ticket(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        If System.Configuration.ConfigurationManager.AppSettings("IsMatricial") = "1" Then
            Imprimir_Nota_Credito_Matricial(NroDoc)
        Else
            Imprimir_Ticket_Electronico(NroDoc, Imprimir)
        End If
    End Sub

End Class
