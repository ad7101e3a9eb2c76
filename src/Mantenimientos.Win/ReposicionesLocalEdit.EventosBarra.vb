' Routes click events to shared routines: the bar item btnSalir and the button cmdSalir both call
' Salir, and btnGrabar calls Grabar.
Partial Public Class ReposicionesLocalEdit
    Inherits DevExpress.XtraEditors.XtraForm



    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    ''' <summary>
    ''' Repeats btnSalir's action, so the bar item and the button end the same way.
    ''' </summary>
    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

End Class
