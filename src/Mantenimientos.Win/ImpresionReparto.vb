' Closes the form after the user chooses a print type in rgTipoImpresion; btnVistaPrevia stores it
' in TipoImpresion and sets Tag, while btnSalir closes without doing either.
Imports DevExpress.XtraBars

Public Class ImpresionReparto
    Private _tipoImpresion As String

    Public Property TipoImpresion() As String
        Get
            Return _tipoImpresion
        End Get
        Set(ByVal value As String)
            _tipoImpresion = value
        End Set
    End Property

    Private Sub ImpresionReparto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnVistaPrevia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        TipoImpresion = CStr(rgTipoImpresion.EditValue)
        ' Tag set to 1 marks a close through this button, since btnSalir leaves Tag unchanged.
        Me.Tag = 1
        Me.Close()
    End Sub
End Class
