' Lists requisitions that are approved, received, not rejected, not in status 05 or 10, and whose
' total quantity differs from the total attended quantity. It also opens an editor to create a
' direct-output record for the selected requisition. On load, Inicio colors the grid rows from the
' status table, sets the project column's visibility, calls validaUsuario and then Actualizar.
' Actualizar stores the SQL condition in Filtro and starts the background worker, whose DoWork
' runs Actualizar_Inicio to fill TB or Msje_Error. RunWorkerCompleted then calls Actualizar_Fin,
' which re-enables the toolbar and binds TB or shows the error.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraGrid.Views.Layout.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class ParteSalidaDirecta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Closing during a query asks first. Yes only sets the cancellation flag and lets the form
    ''' close. No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Double-click follows the New button's visibility, so when that button is hidden the grid
        ' click does nothing.
        If btnNuevo.Visibility <> DevExpress.XtraBars.BarItemVisibility.Never Then
            Nuevo()
        End If
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' Cancellation is checked only after the query returns, so cancelling marks the result as
    ''' discarded instead of interrupting the query.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' A cancelled run means the user chose to close, and a disposed form must not be touched,
        ' so nothing is bound in either case.
        If e.Cancelled OrElse Me.IsDisposed Then
            Exit Sub
        End If
        Actualizar_Fin()
    End Sub

    Public Sub Exportar()
        ' The suffix is appended to the temporary name, for example a name ending
        ' ".tmp_Parte_Salida_Directa.xls", so the export is a new file beside the empty temporary
        ' one. Process.Start then opens it with the program associated with .xls.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName() & "_Parte_Salida_Directa.xls"
        GridView1.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(Archivo)
    End Sub

    Public Sub Inicio()
        Dim Estado05 As DataRow(), Estado06 As DataRow(), Estado09 As DataRow(), Estado10 As DataRow(), Estado25 As DataRow(), Estado26 As DataRow()
        Try
            ' Format conditions 0 to 5 take their back colors from statuses 09, 25, 10, 26, 05 and
            ' 06, in that order. If any status row is missing, indexing (0) throws and the catch
            ' shows the alert, so validaUsuario and Actualizar are skipped.
            Estado09 = General.TB_Estados.Select("codigo_estado='09'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(Estado09(0)("id_color")))
            Estado25 = General.TB_Estados.Select("codigo_estado='25'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(Estado25(0)("id_color")))
            Estado10 = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(Estado10(0)("id_color")))
            Estado26 = General.TB_Estados.Select("codigo_estado='26'")
            GridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(CInt(Estado26(0)("id_color")))
            Estado05 = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(4).Appearance.BackColor = Color.FromArgb(CInt(Estado05(0)("id_color")))
            Estado06 = General.TB_Estados.Select("codigo_estado='06'")
            GridView1.FormatConditions(5).Appearance.BackColor = Color.FromArgb(CInt(Estado06(0)("id_color")))
            ' The project column appears only when the setting is exactly "S". A missing setting
            ' hides it.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If
            validaUsuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Nuevo()
        ' Only a focused row with a positive idrequerimiento opens the editor. It opens
        ' non-modally as a sibling in the same MDI parent, with IdRegistro 0 and document code
        ' "008".
        If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
            Dim frm As New ParteEdit
            frm.IdRegistro = 0
            frm.Codigo_Documento = "008"
            frm.IdRequerimiento = CInt(GridView1.GetFocusedRowCellValue("idrequerimiento"))
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Public Sub Actualizar()
        ' RunWorkerAsync cannot start while the worker is busy, so a second refresh is refused
        ' with an alert instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' ISNULL defaults each flag to 'N'. The two subqueries keep a requisition only while
            ' the requested and attended sums differ: 10 requested and 4 attended is listed, 10
            ' and 10 is not.
            Filtro = "ISNULL(f.flag_requerimiento,'N')='S' AND ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')='S' AND ISNULL(a.flag_rechazado,'N')<>'S' AND a.codigo_estado not in ('05','10') AND (SELECT SUM(h.cantidad) FROM requerimiento_kardex_detalle h WHERE a.idrequerimiento=h.idrequerimiento) <> (SELECT SUM(ISNULL(k.cantidad_atendida,0.0)) FROM requerimiento_kardex_detalle k WHERE a.idrequerimiento=k.idrequerimiento)"
            ' The indicator and disabled buttons stay this way until Actualizar_Fin restores them
            ' on the UI thread.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnActualizar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub Actualizar_Inicio()
        ' The message is cleared first so an earlier failure is not reported again. Errors are
        ' stored as text because the worker thread cannot show UI.
        Msje_Error = ""
        Try
            TB = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(DateTime.MinValue, DateTime.MinValue, Filtro)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnActualizar.Enabled = True
        btnAuditoria.Enabled = True
        ' On error the grid keeps whatever data it had before.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Public Sub Auditoria()
        ' The audit dialog is modal and uses the row's idauditoria. After it closes, the list is
        ' reloaded.
        If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = CInt(GridView1.GetFocusedRowCellValue("idauditoria"))
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
