' Form that looks up a sale by DNI, series and document number, then reports on a label and in
' EncontroVenta whether the discount applies.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.BaseEdit
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports Utilitarios.Defaults


Public Class BuscaVenta
    ''' <summary>
    ''' Holds False until a search runs, and each later search overwrites it, so callers should read
    ''' it after the form closes.
    ''' </summary>
    Public Property EncontroVenta As Boolean

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Dim dtVenta As New DataTable
        dtVenta = Venta_BL.BuscarVentaOnline(CStr(txtDNI.EditValue), CStr(txtNroSerie.EditValue), CStr(txtNroDocumento.EditValue))
        ' Any returned row counts as a match, so one row and many rows give the same result.
        If dtVenta.Rows.Count > 0 Then
            EncontroVenta = True
            lblMensaje.Text = "SI ACCEDE A SU DESCUENTO"
        Else
            EncontroVenta = False
            lblMensaje.Text = "NO ACCEDE A SU DESCUENTO"
        End If
    End Sub
End Class
