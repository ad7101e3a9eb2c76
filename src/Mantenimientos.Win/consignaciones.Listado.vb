' Lists consignment records, which are kardex headers with document code 008 and consignment flag
' S, for a chosen warehouse, date range and optional client, and opens the edit form for new or
' existing records. Inicio fills the filters and row colours and then calls Actualizar. Actualizar
' copies the dates into shared fields, disables the toolbar and starts BackgroundWorker1.
' Actualizar_Inicio runs the query on the worker thread and leaves the result in TB or an error
' text in Msje_Error. Actualizar_Fin then runs on the UI thread, re-enables the toolbar and either
' binds TB or shows the error.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports System.Math
Imports DevExpress.Charts.SeriesViewCloneEngine
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class consignaciones
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Read only by Exportar, where the value 30 selects the configured export folder.
    ''' </summary>
    Public Property idmodulo As Integer

    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form asks only while a query is running. Yes requests cancellation and lets the
        ' close go ahead. No or Cancel keeps the form open.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If

        End If
    End Sub
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Call Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Call Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Call Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Call Exportar()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As System.Object, e As System.EventArgs)
        Call Editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Call Anular()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Call Actualizar_Inicio()
        ' CancellationPending is checked only after the query returns, so a cancel does not cut
        ' the query short. It only marks the result as cancelled so the grid is not filled.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Actualizar_Fin touches controls, so it is skipped once the form is gone or the run was
        ' cancelled.
        If e.Cancelled OrElse Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Call Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Call Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Call Auditoria()
    End Sub
#Region "Procedimientos"
    Public Sub Inicio()
        Try

            Me.busAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            ' This selects the first warehouse. almacenPorDefecto may then replace it with the
            ' branch's warehouse.
            Me.busAlmacen.ItemIndex = 0
            Me.Text = "Lista de Consignaciones"

            ' The default range runs from the first day of the current month to now. On the 15th
            ' it covers days 1 to 15.
            Me.deFechaInicio.EditValue = New System.DateTime(Now.Year, Now.Month, 1)
            Me.deFechaFin.EditValue = Now
            Dim drE As DataRow() = General.TB_Estados.Select("codigo_estado='10'")
            ' Format conditions 0, 1 and 2 take their back colours from the state rows with codes
            ' 10, 05 and 23, so the grid's condition order must match these indexes.
            Me.gvConsignaciones.FormatConditions(0).Appearance.BackColor = Color.FromArgb(drE(0).Item("id_color"))
            Dim drE2 As DataRow() = General.TB_Estados.Select("codigo_estado='05'")
            Me.gvConsignaciones.FormatConditions(1).Appearance.BackColor = Color.FromArgb(drE2(0).Item("id_color"))
            Dim draE3 As DataRow() = General.TB_Estados.Select("codigo_estado='23'")
            Me.gvConsignaciones.FormatConditions(2).Appearance.BackColor = Color.FromArgb(draE3(0).Item("id_color"))
            Call almacenPorDefecto()
            ' The first query runs after the default warehouse is set, so it uses that warehouse.
            Call Actualizar()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        ' RunWorkerAsync throws if the worker is already busy, so a second request is refused with
        ' an alert.
        If BackgroundWorker1.IsBusy = True Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        ' The dates are copied into fields so the worker thread reads them instead of the date
        ' editors.
        fechaIni = CDate(Me.deFechaInicio.EditValue)
        fechaFin = CDate(Me.deFechaFin.EditValue)

        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        ' These buttons stay disabled until Actualizar_Fin re-enables them after the worker
        ' finishes.
        Me.btnNuevo.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnAnular.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.btnBuscar.Enabled = False
        Me.btnAuditoria.Enabled = False

        BackgroundWorker1.RunWorkerAsync()

    End Sub
    Sub almacenPorDefecto()
        '=============SELECCIONAR SI ES DIFERENTE DE CERO EN EL CONFIG======
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then

            ' A zero or missing idsucursal setting skips this lookup. A branch whose idalmacen is
            ' 0 leaves the current selection as it is.
            BESucursal = Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))

            If BESucursal.idalmacen <> 0 Then
                Me.busAlmacen.EditValue = BESucursal.idalmacen
            End If

        End If
    End Sub
#End Region
    Public Sub Actualizar_Inicio()
        ' Errors are stored rather than raised because this runs on the worker thread.
        ' Actualizar_Fin reports them on the UI thread.
        Msje_Error = ""
        Try
            Dim filtro As String

            If Val(cboClientes.Codigo) > 0 Then
                ' A client code whose numeric value is above zero adds a client condition. Its
                ' single quotes are doubled so the value stays inside the quoted literal.
                filtro = "a.codigo_documento='008' and isnull(a.flag_consignacion,'N')='S' and a.idpersona='" & CStr(cboClientes.Codigo).Replace("'", "''") & "'"
            Else
                filtro = "a.codigo_documento='008' and isnull(a.flag_consignacion,'N')='S' "
            End If

            TB = Kardex_BL.Listar_Todos_Cabecera(Me.busAlmacen.EditValue, fechaIni, fechaFin, filtro)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnAuditoria.Enabled = True

        ' On error, the grid keeps whatever data it had before.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            gcConsignaciones.DataSource = TB
            gvConsignaciones.BestFitColumns()
        End If

    End Sub
    Public Sub Exportar()
        Dim NombreArchivo As String
        ' The file name is appended directly to ruta_xls, so that setting must end with a path
        ' separator. yyyyMMddHHmmss gives a 14-digit stamp, so names differ from one second to the
        ' next.
        If idmodulo = 30 And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            NombreArchivo = "Partes_Salida_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            gvConsignaciones.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & NombreArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", NombreArchivo), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file, and the suffix makes a second, separate
            ' name. Process.Start then opens the export with the program registered for .xls.
            NombreArchivo = My.Computer.FileSystem.GetTempFileName & "_Partes_Salida.xls"
            gvConsignaciones.ExportToXls(NombreArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(NombreArchivo)
        End If
    End Sub
    Public Sub Nuevo()
        Try
            ' The edit form opens non-modally as a sibling MDI child. It is preset to the same
            ' document code and flag the listing filters on, and the list is not refreshed when it
            ' closes.
            Dim obj As New ConsignacionEdit
            obj.Codigo_documento = "008"
            obj.Flag_consignacion = "S"
            obj.MdiParent = Me.MdiParent
            obj.Show()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Editar()
        ' Editar acts only while the edit button is visible, so the double-click route follows the
        ' same visibility.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' Only a focused row with a positive idkardex opens the edit form.
            If gvConsignaciones.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim obj As New ConsignacionEdit
                obj.Id_Registro = gvConsignaciones.GetFocusedRowCellValue("idkardex")
                obj.Codigo_documento = "008"
                obj.MdiParent = Me.MdiParent
                obj.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
End Class
