''' <summary>Asks whether the card payment is a normal one or in instalments (Flag_Cuotas). Tag "1" when chosen.</summary>
Public Class Normal_Cuotas

    Public Property Flag_Cuotas As Boolean

    Private Sub Elegir(ByVal Cuotas As Boolean)
        Flag_Cuotas = Cuotas
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnNormal_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNormal.ItemClick
        Elegir(False)
    End Sub

    Private Sub btnCuotas_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuotas.ItemClick
        Elegir(True)
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
