''' <summary>
''' Lets the user pick a seller and a distribution order, then closes with the chosen IDs in
''' IdVendedor and IdDistribucion and Tag set to 1, so the caller can tell a confirmed transfer from
''' a plain close. Picking a seller narrows the order list to that seller's orders.
''' </summary>
Public Class transferenciaOD

    Private _idVendedor As Integer
    Private _idDistribucion As Integer

    Public Property IdVendedor() As Integer
        Get
            Return _idVendedor
        End Get
        Set(ByVal value As Integer)
            _idVendedor = value
        End Set
    End Property

    Public Property IdDistribucion() As Integer
        Get
            Return _idDistribucion
        End Get
        Set(ByVal value As Integer)
            _idDistribucion = value
        End Set
    End Property

    Private Sub btnTransferir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferir.ItemClick
        ' An unset code in either combo keeps the form open and shows an alert instead.
        If cboVendedores.Codigo = Nothing Or cboOrdenDistribucion.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un vendedor y OD para realizar la transferencia.", "", My.Resources.ok)
        Else
            Me.IdVendedor = cboVendedores.Codigo
            Me.IdDistribucion = cboOrdenDistribucion.Codigo
            ' Tag is set only here, so reading it separates a confirmed transfer from any other
            ' close.
            Me.Tag = 1
            Me.Close()
        End If
     
    End Sub

    Private Sub cboVendedores_Actualizado(ByVal Valor As String) Handles cboVendedores.Actualizado
        If cboVendedores.Codigo <> 0 Or cboVendedores.Codigo <> Nothing Then
            ' The order filter is only replaced when a seller is chosen and is never cleared here.
            cboOrdenDistribucion.Filtro = "a.idvendedor=" + cboVendedores.Codigo
        End If
    End Sub
End Class
