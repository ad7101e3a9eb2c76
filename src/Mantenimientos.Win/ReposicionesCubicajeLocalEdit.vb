''' <summary>
''' A form that edits one cubicaje record for a local, marca and linea. On load, Inicio fetches the
''' record for idCubicaje_Local and puts its values into the three combos and the quantity box.
''' Grabar copies the control values back into that same entity and calls either Nuevo or Actualiza,
''' depending on flag_nuevo. The caller must set idCubicaje_Local and flag_nuevo before the form
''' loads, because Load and Grabar both read them.
''' </summary>
Public Class ReposicionesCubicajeLocalEdit
    ''' <summary>
    ''' Filled by Inicio and reused by Grabar, so any entity fields not copied from the controls
    ''' keep the values Obtener returned.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.ReposicionesCubicajeLocal_BE
    Dim IdAuditoria As Integer

#Region "DEFINICION DE PROPIEDADES"
    Public Property idCubicaje_Local As Integer
    Public Property idLocal As Integer
    Public Property local As String
    Public Property idMarca As Integer
    Public Property marca As String
    Public Property idLinea As Integer
    Public Property linea As String
    Public Property cantidad As Integer
    ''' <summary>
    ''' Chooses between Nuevo and Actualiza in Grabar.
    ''' </summary>
    Public Property flag_nuevo As Boolean
#End Region

#Region "MENU"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
#End Region

    Private Sub Man_Almacen_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            ' Replaces BE with the record for the current idCubicaje_Local, so the property must
            ' already be set.
            BE = TelviZo.BusinessLogic.ReposicionesCubicajeLocal_BL.Obtener(idCubicaje_Local)

            cboLocal.Codigo = BE.IdLocal
            cboMarca.Codigo = BE.IdMarca
            cboLinea.Codigo = BE.IdLinea
            txtCantidad.EditValue = BE.Cantidad

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        Try
            ' If validation fails, nothing is sent and the form stays open.
            If DxValidationProvider1.Validate() = False Then Exit Sub

            ' The key comes from the property, not the loaded entity, so the requested record is
            ' the one written.
            BE.IdLocal_Cubicaje = idCubicaje_Local
            BE.IdLocal = cboLocal.Codigo
            BE.IdMarca = cboMarca.Codigo
            BE.IdLinea = cboLinea.Codigo
            ' EditValue is converted implicitly; a value that cannot become an Integer throws and
            ' is reported by the Catch.
            BE.Cantidad = txtCantidad.EditValue

            If flag_nuevo = True Then
                ' The form closes only on success; on False it stays open so the user can retry.
                If TelviZo.BusinessLogic.ReposicionesCubicajeLocal_BL.Nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el cubicaje", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If TelviZo.BusinessLogic.ReposicionesCubicajeLocal_BL.Actualiza(BE) = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el cubicaje", "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
