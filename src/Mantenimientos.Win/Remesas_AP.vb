''' <summary>Asks for the authorization code (txtCodigoAP) and the amount (txtImporte) of a card payment of the card
''' strNombreTarjeta; the caller reads both editors. Tag "1" when accepted.</summary>
Public Class Remesas_AP

    Public Property strNombreTarjeta As String

    Private Sub Remesas_AP_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        txtTarjeta.EditValue = strNombreTarjeta
        txtCodigoAP.EditValue = String.Empty
        txtImporte.EditValue = "0.00"
    End Sub

    Public Sub Grabar()
        Dim importe As Decimal
        If Not Decimal.TryParse(CStr(txtImporte.EditValue), importe) OrElse importe <= 0 Then
            AlertControl1.Show(Me, "Denegado", "Ingrese un importe valido", "", My.Resources.problema)
            Exit Sub
        End If
        txtImporte.EditValue = importe
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
