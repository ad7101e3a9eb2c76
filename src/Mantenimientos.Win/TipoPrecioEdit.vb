''' <summary>
''' Dialog form whose only logic records how it was dismissed in Tag before closing, and which keeps
''' an Idprecio value for its caller.
''' </summary>
Public Class TipoPrecioEdit
    ''' <summary>
    ''' Backing field for Idprecio; nothing else in this form reads or sets it.
    ''' </summary>
    Private _idprecio As Integer

    Public Property Idprecio() As Integer
        Get
            Return _idprecio
        End Get
        Set(ByVal value As Integer)
            _idprecio = value
        End Set
    End Property

    Private Sub btnAceptar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' Tag 1 marks acceptance and the exit button sets 0, so a caller checks Tag after the form
        ' closes.
        Me.Tag = 1
        Close()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = 0
        Close()
    End Sub

    Private Sub TipoPrecioEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
