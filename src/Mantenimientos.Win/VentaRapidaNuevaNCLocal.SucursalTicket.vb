' The store's kind of credit note, and the ticket that Ticket calls: a dot-matrix note where IsMatricial is "1", the
' electronic ticket otherwise; in an electronic store, with its signed XML.
Partial Public Class VentaRapidaNuevaNCLocal

    ''' <summary>The store's electronic invoicing (its flag_factura_electronica) decides the note's kind (TicketDocManual: 069 or the ticket
    ''' note), its XML and its ticket: the note loads it into IsFacElectronica as the quick sale (CargarSucursal) and Reg. Doc. Ventas do,
    ''' so it does not depend on which screen was opened first.</summary>
    Private Sub CargarSucursal(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sucursal = TelviZo.BusinessLogic.Sucursal_BL.traerSucursalPorID(CInt(Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))))
        If sucursal IsNot Nothing Then System.Configuration.ConfigurationManager.AppSettings.Set("IsFacElectronica", sucursal.flag_factura_electronica)
    End Sub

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
