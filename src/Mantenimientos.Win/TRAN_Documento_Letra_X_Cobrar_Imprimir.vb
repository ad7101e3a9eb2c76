''' <summary>
''' Dialog for a boolean print option: the caller sets Letra_Por_Cobrar before showing it and reads
''' it back afterward, checking Tag for "1" (saved) or "0" (cancelled).
''' </summary>
Public Class Tran_Documento_Letra_X_Cobrar_Imprimir
    Private _Letra_Por_Cobrar As Boolean
    Property Letra_Por_Cobrar As Boolean
        Set(value As Boolean)
            _Letra_Por_Cobrar = value
        End Set
        Get
            Return _Letra_Por_Cobrar
        End Get
    End Property
#Region "Formulario"
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
#End Region
    Sub Inicio()
        ' The value is shown on load, so the property must be set before the form opens.
        rgImpresion.EditValue = _Letra_Por_Cobrar
    End Sub
    Sub Grabar()
        ' Only this path copies the selection back; both exit controls leave the property
        ' unchanged.
        _Letra_Por_Cobrar = rgImpresion.EditValue
        Me.Tag = "1"
        Me.Close()
    End Sub
End Class
