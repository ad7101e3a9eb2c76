''' <summary>
''' Lets the user pick one date in a form. The caller sets Fecha before showing the form, and Load
''' copies it into the date editor. Saving writes the editor's value back to Fecha, sets Tag to "1"
''' and closes. Both exit buttons set Tag to "0", so the caller reads Tag to tell a saved date from
''' a cancel.
''' </summary>
Public Class Tran_Fecha

    Private _Fecha As Date
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Date)
            _Fecha = value
        End Set
    End Property

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Sub Inicio()
        deFechaPago.EditValue = _Fecha
    End Sub

    Sub Grabar()
        ' Fecha changes only on this path. After a cancel it still holds the value the caller set.
        _Fecha = CDate(deFechaPago.EditValue)
        Me.Tag = "1"
        Me.Close()
    End Sub
End Class
