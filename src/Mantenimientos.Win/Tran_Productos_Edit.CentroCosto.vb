' Keeps a cost-center table (TBCentroCosto) shown in GridControl1/GridView2 and wires the form's
' buttons, keys and combo events to it. Rows can be deleted by code after confirmation, cleared
' outright, or replaced with the table returned by the distribution dialog. Picking an account
' turns the cost-center inputs on or off according to that account's CC_Obligatorio flag. An Excel
' import turns product codes into an IN filter stored in filtro_general and then calls Actualizar,
' which the refresh button and Enter in txtFlitro also call.
Imports TelviZo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Partial Public Class Tran_Productos_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rows are deleted only when the dialog's Tag is "1" and the answer is yes; every row sharing
    ''' the focused row's code is removed, not just the focused one.
    ''' </summary>
    Public Sub eliminarCentro()
        If GridView2.GetFocusedRowCellValue("centro_costo") <> "" Then
            Dim Mensaje As New Mensaje_Confirmacion
            Mensaje.Titulo = "Eliminar"
            Mensaje.Mensaje = "Eliminar el Centro de costo"
            Mensaje.ShowDialog()
            If Mensaje.Tag = "1" Then
                If Mensaje.Respuesta = True Then
                    Dim FilasAEliminar As DataRow()
                    FilasAEliminar = TBCentroCosto.Select("centro_costo='" & GridView2.GetFocusedRowCellValue("centro_costo") & "'")

                    For Each Fila As DataRow In FilasAEliminar
                        Fila.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el centro de costo", "", My.Resources.ok)
                End If
            End If
            ' AcceptChanges commits the deletions, so the rows leave the table instead of staying
            ' in the Deleted state. It runs even when the user cancels.
            TBCentroCosto.AcceptChanges()
            GridView2.RefreshData()
            GridView2.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

    End Sub
    Private Sub txtPorcentajeCC_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPorcentajeCC.KeyDown
        If e.KeyCode = Keys.Enter Then
            agregarCentro()
        End If
    End Sub

    Private Sub btnLimpiaCC_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiaCC.Click
        limpiarCC()
    End Sub

    Public Sub limpiarCC()
        ' Clearing and then accepting leaves the table empty with no pending changes. Rebinding
        ' makes the grid show the empty table.
        TBCentroCosto.Rows.Clear()
        TBCentroCosto.AcceptChanges()
        GridControl1.DataSource = TBCentroCosto
    End Sub

    Private Sub btnDistribucion_Click(sender As System.Object, e As System.EventArgs) Handles btnDistribucion.Click
        Dim frm_distribucion As New Tran_Provision_Compra_Distribucion
        ' The dialog gets the current table and year. On Tag 1 only the grid is rebound to the
        ' dialog's TB. The TBCentroCosto field itself is not reassigned here.
        frm_distribucion.TB = TBCentroCosto
        frm_distribucion.Anio = Now.Year
        frm_distribucion.ShowDialog()
        If frm_distribucion.Tag = 1 Then
            GridControl1.DataSource = frm_distribucion.TB
        End If
    End Sub
    Private Sub cboPlanCuentas_Actualizado(ByVal Valor As System.String) Handles cboPlanCuentas.Actualizado
        Dim id_plan_contable As Integer = 0
        id_plan_contable = BusinessLogic.Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
        ' An id of 0 means no chart of accounts was found. The handler stops without changing the
        ' enabled state of the inputs.
        If id_plan_contable = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", "", My.Resources.problema)
            Exit Sub
        End If
        Dim obj_plan As New BusinessEntities.Plan_Contable_BE
        obj_plan = BusinessLogic.Plan_Contable_BL.Obtener(cboPlanCuentas.Codigo, id_plan_contable)
        ' Only "N" disables the cost-center inputs; any other value enables them.
        If obj_plan.CC_Obligatorio = "N" Then
            cboCentroCosto.Enabled = False
            txtPorcentajeCC.Enabled = False
            btnDistribucion.Enabled = False
        Else
            cboCentroCosto.Enabled = True
            txtPorcentajeCC.Enabled = True
            btnDistribucion.Enabled = True
        End If

    End Sub
    Private Sub ckAcuerdos_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckAcuerdos.CheckedChanged
        Valida_acuerdo = CType(ckAcuerdos.EditValue, Boolean)
    End Sub
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim importar_excel As New Importar_Excel
        importar_excel.ShowDialog()
        If importar_excel.Tag = 1 Then
            Dim codigos As String = ""
            TBExcel = importar_excel.Tabla
            For Each Fila As DataRow In TBExcel.Rows
                ' Single quotes are doubled so each code stays inside its quoted literal. For
                ' example, A1 and O'B become 'A1','O''B',.
                codigos += "'" & Replace(Fila("codigo_producto").ToString(), "'", "''") & "',"
            Next
            ' An empty sheet leaves filtro_general unchanged and skips the refresh.
            If codigos = "" Then Exit Sub
            ' Drops the trailing comma left by the loop.
            codigos = codigos.Substring(0, codigos.Length - 1)
            ' Replaces any earlier filter, so the list shows only the imported products.
            filtro_general = "a.codigo_producto in (" & codigos & ")"
            Actualizar()
        End If
    End Sub
    Private Sub txtFlitro_KeyDown(sender As Object, e As KeyEventArgs) Handles txtFlitro.KeyDown
        If e.KeyCode = Keys.Enter Then
            Actualizar()
        End If
    End Sub
    Private Sub btnCentroCosto_Click(sender As System.Object, e As System.EventArgs) Handles btnCentroCosto.Click
        Dim frm As New Tran_Centro_Costo
        ' padre gives the cost-center dialog a reference back to this form.
        frm.padre = Me
        frm.ShowDialog()
    End Sub

End Class
