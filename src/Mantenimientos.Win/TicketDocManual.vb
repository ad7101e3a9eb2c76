Imports System.Configuration

''' <summary>Asks whether the credit note is issued electronically or on a manual (pre-printed) form: FlagDocManual "N" or
''' "S", and the document code of each kind (settings doc_notacredito / doc_notacredito_manual; 069 where IsFacElectronica is "1"). Tag "1" when chosen.</summary>
Public Class TicketDocManual

    Public Property FlagDocManual As String = "N"
    Public Property Codigo_documento As String

    Private Sub Elegir(ByVal Manual As Boolean)
        FlagDocManual = If(Manual, "S", "N")
        ' A store with electronic invoicing issues the electronic credit note (069), as FacturaBoletaDocManual issues 067/068.
        Codigo_documento = If(Not Manual AndAlso ConfigurationManager.AppSettings("IsFacElectronica") = "1", "069",
                              ConfigurationManager.AppSettings(If(Manual, "doc_notacredito_manual", "doc_notacredito")))
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnElectronico_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnElectronico.ItemClick
        Elegir(False)
    End Sub

    Private Sub btnManual_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnManual.ItemClick
        Elegir(True)
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
