' Windows form that lists an inventory cut-off for a chosen company, warehouse and date, running
' the query off the UI thread. Inicio fills both lookups, preselects the branch warehouse from app
' settings and runs one first query while isInicio mutes the change handlers. Actualizar copies
' editor values into fields and starts BackgroundWorker1. DoWork calls Actualizar_Inicio, which
' fills TB or records Msje_Error, and RunWorkerCompleted hands off to Actualizar_Fin to bind the
' grid or report the error. Exportar writes the grid to a temporary spreadsheet and opens it.
Imports DevExpress.XtraEditors

Public Class CorteInventario

    Dim TB As New DataTable
    Dim Msje_Error As String
    Dim filtro As String
    Dim BESucursal As New TelviZo.BusinessEntities.Sucursal_BE
    Dim AuditoriaBL As New TelviZo.BusinessLogic.Auditoria_BL
    Dim IdAlmacen As Integer
    Dim IdEmpresa As Integer
    ''' <summary>
    ''' True only while Inicio assigns the starting editor values, so each EditValueChanged handler
    ''' skips its own query and Inicio issues a single Actualizar instead.
    ''' </summary>
    Dim isInicio As Boolean = False
    Dim FechaCorte As Object

    ''' <summary>
    ''' Closing while a query runs asks first: Yes requests cancellation and lets the form close,
    ''' while No or Cancel keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Me.Exportar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Me.Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form has been closed, so this check stops Actualizar_Fin
        ' from touching disposed controls.
        If Me.IsDisposed Then Exit Sub
        Me.Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Me.Actualizar()
    End Sub
    Public Sub Inicio()

        Try

            cbAlmacen.Properties.DataSource = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, "", 0)
            cboEmpresas.Properties.DataSource = TelviZo.BusinessLogic.Empresa_BL.Listar_Todos
            isInicio = True
            cbAlmacen.ItemIndex = 0
            cboEmpresas.ItemIndex = 0
            deFecha.EditValue = Now
            ' Runs after ItemIndex is set to 0, so a configured branch warehouse replaces the
            ' first list item.
            almacenPorDefecto()

            Me.Actualizar()

            isInicio = False
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub almacenPorDefecto()

        ' Val yields 0 for a missing or non-numeric setting, which skips the lookup. A branch
        ' whose idalmacen is 0 also leaves the first item selected.
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BESucursal = TelviZo.BusinessLogic.Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))
            If Not BESucursal.idalmacen = 0 Then
                cbAlmacen.EditValue = BESucursal.idalmacen
            End If
        End If

    End Sub
    Public Sub Actualizar()

        ' Only one query may run at a time; a new request is refused with an alert rather than
        ' queued.
        If Me.BackgroundWorker1.IsBusy = True Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' Comparing with Nothing treats both an empty selection and 0 as "no filter", so 0 is
        ' passed.
        If cbAlmacen.EditValue = Nothing Then
            IdAlmacen = 0
        Else
            IdAlmacen = cbAlmacen.EditValue
        End If

        If cboEmpresas.EditValue = Nothing Then
            IdEmpresa = 0
        Else
            IdEmpresa = cboEmpresas.EditValue
        End If
        ' The worker thread reads these fields, not the controls, so every value is captured here
        ' on the UI thread before the run starts.
        FechaCorte = deFecha.EditValue

        ' The grid stays empty and search stays disabled until Actualizar_Fin re-enables it.
        gcDocumentos.DataSource = Nothing
        btnBuscar.Enabled = False
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub Actualizar_Inicio()
        ' Cleared so that a failure from an earlier run is not reported again after a successful
        ' one.
        Msje_Error = ""
        Try
            ' IdEmpresa, IdAlmacen and FechaCorte were copied in Actualizar before the worker started.
            TB = AuditoriaBL.Listar_Corte_Inventario(IdEmpresa, IdAlmacen, FechaCorte)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscar.Enabled = True
        ' On failure TB is not bound, so the grid stays empty as Actualizar left it.
        If Msje_Error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        Me.gcDocumentos.DataSource = TB
        Me.gvDocumentos.BestFitColumns()
    End Sub
    Public Sub Exportar()
        Dim archivo As String
        ' GetTempFileName creates a unique temporary file. The appended suffix gives a new path
        ' ending in .xls, which Process.Start then opens with the associated application.
        archivo = My.Computer.FileSystem.GetTempFileName & "_Corte_Inventario.xls"
        Me.gvDocumentos.ExportToXls(archivo)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)
    End Sub

    Private Sub cboEmpresas_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles cboEmpresas.EditValueChanging

    End Sub

    Private Sub cbAlmacen_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles cbAlmacen.EditValueChanging

    End Sub

    Private Sub deFecha_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deFecha.EditValueChanged
        ' After start-up, each change re-runs the query at once; if one is still running,
        ' Actualizar shows its busy alert instead.
        If Not isInicio Then
            Actualizar()
        End If
    End Sub

    Private Sub cboEmpresas_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEmpresas.EditValueChanged
        If Not isInicio Then
            Actualizar()
        End If
    End Sub

    Private Sub cbAlmacen_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAlmacen.EditValueChanged
        If Not isInicio Then
            Actualizar()
        End If
    End Sub
End Class
