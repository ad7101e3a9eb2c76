' Lists payment-method records in a grid and lets the user add, edit, delete or view the audit
' trail of the focused row, with each toolbar button shown only when UsuarioBL grants the matching
' access. Loading runs valida_usuario before refreshGrid. Add and edit open ManFormaPago_edit
' modally, copy its fields into the shared BE entity, pass it to FormaPagoBL and reload the grid
' on success. Each action catches its own errors and shows them through AlertControl1.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class ManFormaPago
    Dim tb As New DataTable
    ''' <summary>
    ''' One entity is reused by every add and edit, and each call overwrites only the fields it
    ''' sets.
    ''' </summary>
    Dim BE As New FormaPagoBE

    ''' <summary>
    ''' metodo para ocultar los botones de nuevo, editar, eliminar.
    '''  segun los permisos del usuario.
    ''' </summary>
    Public Sub valida_usuario()
        Try
            ' Each button gets 0 when access is granted and 1 otherwise; the double-click handler
            ' treats BarItemVisibility.Always as the granted state.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Mant_FormaPAgo, Definiciones.eTipoAcceso.AGREGAR), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Mant_FormaPAgo, Definiciones.eTipoAcceso.Actualiza), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Mant_FormaPAgo, Definiciones.eTipoAcceso.AUDITORIA), 0, 1)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Mant_FormaPAgo, Definiciones.eTipoAcceso.Elimina), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub ManFormaPago_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub inicio()
        valida_usuario()
        refreshGrid()
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim frm As New ManFormaPago_edit

        frm.ShowDialog()

        ' Only a Tag of 1 after the dialog closes leads to a save; any other value drops the
        ' input. New records go out with Idauditoria 0.
        If frm.Tag = 1 Then
            Try
                BE.forma_pago = frm.txtFormaPago.Text
                BE.Nro_dias = frm.txtNroDias.EditValue
                BE.Idauditoria = 0
                If FormaPagoBL.nuevo(BE) Then refreshGrid()
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try
        End If
    End Sub

    Public Sub refreshGrid()
        Try
            ' listarTodos is queried again on every call, so the grid shows the stored data after
            ' each add, edit, delete or audit view, and BestFitColumns then resizes the columns to
            ' fit it.
            grdFormaPago.DataSource = FormaPagoBL.listarTodos
            gvFormaPago.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Public Sub editar()

        Try
            ' An empty key means there is no usable focused row, so no dialog opens.
            If gvFormaPago.GetFocusedRowCellValue("codigo_forpag") <> "" Then

                Dim frm As New ManFormaPago_edit
                ' The key lets the dialog work on the existing record; on save, the state flag and
                ' audit id are also read back from the dialog.
                frm.idRegistro = gvFormaPago.GetFocusedRowCellValue("codigo_forpag")
                frm.ShowDialog()

                If frm.Tag = 1 Then

                    BE.codigo_forpag = frm.idRegistro
                    BE.forma_pago = frm.txtFormaPago.Text
                    BE.Nro_dias = frm.txtNroDias.EditValue

                    BE.Codigo_estado = frm.chkEstado.EditValue
                    BE.Idauditoria = frm.Idauditoria

                    If FormaPagoBL.actualizaFormaPago(BE) Then refreshGrid()

                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub grdFormaPago_DoubleClick(sender As Object, e As EventArgs) Handles grdFormaPago.DoubleClick
        ' Editing by double-click runs only while the edit button is visible, so it follows the
        ' same Actualiza permission.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then editar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Try
            ' The prompt shows the description, but deletion uses codigo_forpag; the success alert
            ' and grid reload follow only when eliminaFormaPAgo returns True.
            If MessageBox.Show("Eliminar el Registro: " & gvFormaPago.GetFocusedRowCellValue("forma_pago"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                If gvFormaPago.GetFocusedRowCellValue("codigo_forpag") <> "" Then
                    Dim codigo As String = gvFormaPago.GetFocusedRowCellValue("codigo_forpag")
                    If FormaPagoBL.eliminaFormaPAgo(codigo) Then
                        AlertControl1.Show(Me, "Exitoso", "Se elminino el Registro", "", My.Resources.accept1)
                        refreshGrid()
                    End If
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        refreshGrid()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Sub Auditoria()
        If gvFormaPago.GetFocusedRowCellValue("codigo_forpag") <> "" Then

            Dim frm As New Ver_Auditoria
            ' A DBNull audit id is passed as 0, and the grid is reloaded once the viewer closes.
            frm.Id_Registro = IIf(IsDBNull(gvFormaPago.GetFocusedRowCellValue("idauditoria")), 0, gvFormaPago.GetFocusedRowCellValue("idauditoria"))
            frm.ShowDialog()
            refreshGrid()
        Else
            ' Reached when the focused row's key is empty.
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
