' A dialog where the user picks an edit type and, for type "B", a second option. Saving checks
' that a type was chosen, copies both radio-group values into the public properties, sets Tag to
' "1" and closes. Both exit buttons close the form without setting Tag, so Tag tells a save apart
' from an exit.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class PlanEditPerfil
    Private _TipoEdicion As String
    Private _TipoEdicionBrandManager As String

    Public Property TipoEdicion() As String
        Get
            Return _TipoEdicion
        End Get
        Set(ByVal value As String)
            _TipoEdicion = value
        End Set
    End Property
    Public Property TipoEdicionBrandManager() As String
        Get
            Return _TipoEdicionBrandManager
        End Get
        Set(ByVal value As String)
            _TipoEdicionBrandManager = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()

    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Public Sub ValidaUsuario()
    End Sub
    Public Sub Salir()

        Me.Close()
    End Sub
    Public Sub Grabar()
        Try
            ' With no type selected the save is refused, focus returns to the group and the form
            ' stays open.
            If rgTipoEdicion.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe Elegir el Tipo de Edición", "", My.Resources.Resources.problema)
                rgTipoEdicion.Focus()
            Else
                TipoEdicion = rgTipoEdicion.EditValue
                TipoEdicionBrandManager = rgBrandManager.EditValue

                ' "1" marks a confirmed save; Salir leaves Tag unchanged.
                Me.Tag = "1"
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception leaves the form open and shows its message in the alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Private Sub rgTipoEdicion_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles rgTipoEdicion.EditValueChanged

        ' Only "B" enables the second group and preselects "A". Any other type clears it to an
        ' empty string and disables it, so Grabar then saves an empty TipoEdicionBrandManager.
        If Me.rgTipoEdicion.EditValue = "B" Then
            Me.rgBrandManager.Enabled = True
            Me.rgBrandManager.EditValue = "A"

        Else
            Me.rgBrandManager.EditValue = ""
            Me.rgBrandManager.Enabled = False
        End If
    End Sub


End Class
