''' <summary>
''' A dialog for choosing between two reassignment modes in a radio group. Accepting records the
''' choice in Flag_Varios (False for value 1, True for value 2), sets Tag to "1" and closes the
''' form. Salir only closes the form, so the caller reads Tag and Flag_Varios afterwards.
''' </summary>
Public Class TipoReasignacion
    Private _flag_varios As Boolean = False

    Public Property Flag_Varios() As Boolean
        Get
            Return _flag_varios
        End Get
        Set(ByVal value As Boolean)
            _flag_varios = value
        End Set
    End Property


    Private Sub btnAceptar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' Any EditValue other than 1 or 2 leaves Flag_Varios unchanged, which is False unless it
        ' was set earlier.
        Select Case rgTipoReasignacion.EditValue
            Case 1
                Flag_Varios = False
            Case 2
                Flag_Varios = True
        End Select
        ' Tag "1" tells the caller the choice was accepted, because closing through btnSalir does
        ' not set it.
        Tag = "1"
        Close()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub TipoReasignacion_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Both radio items are re-enabled each time the form loads.
        rgTipoReasignacion.Properties.Items(0).Enabled = True
        rgTipoReasignacion.Properties.Items(1).Enabled = True

    End Sub

End Class
