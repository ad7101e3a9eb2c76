''' <summary>Asks where the document a credit note refers to was issued: in this store (FlagOrigen "S", looked up locally)
''' or in another (FlagOrigen "N", looked up remotely). Tag "1" when chosen.</summary>
Public Class LocalOrigen

    Public Property FlagOrigen As String = "S"

    Private Sub Elegir(ByVal Flag As String)
        FlagOrigen = Flag
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnLocal_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLocal.ItemClick
        Elegir("S")
    End Sub

    Private Sub btnRemoto_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRemoto.ItemClick
        Elegir("N")
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub
End Class
