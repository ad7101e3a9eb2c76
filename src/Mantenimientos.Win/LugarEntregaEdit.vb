''' <summary>Asks for the city of a delivery place (Ciudad); the list saves it. Tag "1" when accepted.</summary>
Public Class LugarEntregaEdit

    Public Property Ciudad As String

    Private Sub LugarEntregaEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Tag starts at "0", so leaving through Salir or the window's close box reports no
        ' acceptance; only Grabar sets "1".
        Me.Tag = "0"
        txtCiudad.Properties.CharacterCasing = CharacterCasing.Upper
        txtCiudad.Properties.MaxLength = 80
        txtCiudad.EditValue = Ciudad
    End Sub

    Public Sub Grabar()
        ' A Nothing value becomes "" first, so an empty or all-space entry is refused and the form
        ' stays open.
        If CStr(If(txtCiudad.EditValue, "")).Trim() = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Ciudad.", "", My.Resources.problema)
            txtCiudad.Focus()
            Exit Sub
        End If
        ' Ciudad changes only after the check passes, so a refused entry leaves the loaded value
        ' in place.
        Ciudad = CStr(txtCiudad.EditValue).Trim()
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
