' Lists printers in a DevExpress grid and opens the ImpresorasEdit form to add or edit them.
' Loading the form, the refresh button and a successful delete all call actualizar, which reloads
' the grid from Impresoras_BL. New and edit open the editor as a child of the same MDI parent and
' pass this form as Padre. Delete asks for confirmation first, then calls the business layer.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class Impresoras

    Private TB As DataTable = New DataTable
    Private BLImpresoras As TelviZo.BusinessLogic.Impresoras_BL = New TelviZo.BusinessLogic.Impresoras_BL()

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim Frm As ImpresorasEdit = New ImpresorasEdit
        Frm.MdiParent = Me.MdiParent
        Frm.Padre = Me
        Frm.Show()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Sub editar()
        ' Only a focused row with an idimpresora above zero opens the editor.
        If gvImpresoras.GetFocusedRowCellValue("idimpresora") > 0 Then
            Dim Frm As ImpresorasEdit = New ImpresorasEdit
            ' Setting Idimpresora marks the editor as editing an existing record, while btnNuevo
            ' leaves it unset.
            Frm.Idimpresora = gvImpresoras.GetFocusedRowCellValue("idimpresora")
            Frm.Padre = Me
            Frm.MdiParent = Me.MdiParent
            Frm.Show()
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        If gvImpresoras.GetFocusedRowCellValue("idimpresora") > 0 Then
            Dim Men As Mensaje_Confirmacion = New Mensaje_Confirmacion
            Men.Titulo = "Advertencia"
            Men.Mensaje = "¿Esta seguro de eliminar la impresora " & gvImpresoras.GetFocusedRowCellValue("marca") & "?"
            ' ShowDialog blocks until the dialog closes, so Respuesta holds the user's answer when
            ' it is read below.
            Men.ShowDialog()
            If Men.Respuesta = True Then
                ' If eliminar returns False, no message is shown and the grid is not refreshed.
                If BLImpresoras.eliminar(gvImpresoras.GetFocusedRowCellValue("idimpresora")) = True Then
                    ' The brand is read from the focused row again, before the refresh removes
                    ' that row.
                    AlertControl1.Show(Me, "Éxito", "Se eliminó la impresora " & gvImpresoras.GetFocusedRowCellValue("marca"), "", My.Resources.accept)
                    Me.actualizar()
                End If
            End If
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Sub actualizar()
        Try
            ' If traerImpresoras throws, TB and the grid keep their previous data and only the
            ' alert appears.
            TB = BLImpresoras.traerImpresoras()
            gcImpresoras.DataSource = TB
            ' Column widths are fitted after binding, so they match the newly loaded rows.
            gvImpresoras.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub Impresoras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub inicio()
        actualizar()
    End Sub

    Private Sub gcImpresoras_DoubleClick(sender As System.Object, e As System.EventArgs) Handles gcImpresoras.DoubleClick
        editar()
    End Sub
End Class
