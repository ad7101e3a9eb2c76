' Lets the user pick one importacion from a lookup that is filled when the form loads, and reports
' the choice through the form itself. Tag becomes 1 with idimportacion set after a valid pick, or
' 0 on exit, so a caller reads both after the form closes.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class SeleccionarImportacion

    Dim TBImportacion As New DataTable
    Dim BLImportaciones As New Importaciones_BL
    Private _idimportacion As Integer
    Public Property idimportacion() As Integer
        Get
            Return _idimportacion
        End Get
        Set(ByVal value As Integer)
            _idimportacion = value
        End Set
    End Property
    Private Sub BarLargeButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobacion.ItemClick
        Enviar()
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag 0 tells the caller nothing was chosen, and idimportacion keeps whatever value it
        ' held before.
        Me.Tag = 0
        Me.Close()
    End Sub
    Public Sub Enviar()

        ' With no selection, the form stays open and Tag is left unchanged.
        If cboImportacion.EditValue IsNot Nothing AndAlso cboImportacion.EditValue.ToString() <> "" Then
            idimportacion = CInt(cboImportacion.EditValue)
            Me.Tag = 1
            Me.Close()
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Usuario", "", My.Resources.Resources.problema)
        End If

    End Sub

    Private Sub SeleccionarImportacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Rows whose codigo_estado is '15' are left out by passing a condition fragment that
        ' begins with and.
        TBImportacion = BLImportaciones.traerImportacionesSegunFiltro(" and codigo_estado <> '15'")
        cboImportacion.Properties.DataSource = TBImportacion
    End Sub

End Class
