''' <summary>Before saving a layaway (separación): the date the customer picks it up (today or later) and whether money is
''' collected now (Flag_Dinero: the sale then goes on to the payment screen). Tag "1" when accepted.</summary>
Public Class SeparacionGuardar

    Public Property Flag_Dinero As Boolean
    Public Property Fecha_Recojo As Date = Now.Date

    Private Sub SeparacionGuardar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        dteRecojo.EditValue = Fecha_Recojo
        chkDinero.Checked = Flag_Dinero
    End Sub

    Public Sub Grabar()
        If Not IsDate(dteRecojo.EditValue) OrElse CDate(dteRecojo.EditValue).Date < Now.Date Then
            AlertControl1.Show(Me, "Denegado", "La fecha de recojo no puede ser anterior a hoy", "", My.Resources.problema)
            Exit Sub
        End If
        Fecha_Recojo = CDate(dteRecojo.EditValue).Date
        Flag_Dinero = chkDinero.Checked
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
