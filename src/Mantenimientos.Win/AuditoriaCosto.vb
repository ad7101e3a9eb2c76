' Audits product costs over a date range, in two modes. Search loads product groups (marca,
' categoria, linea) into the top grid on the hiloDatos worker, and double-clicking a group loads
' its detail rows into the lower grid on BackgroundWorker1. The Actualizar button then walks the
' detail rows one at a time on HiloDetalle, driven by TimerDetalle. Ticking chkIniciarProceso
' starts TimerProceso, which walks every group on its own, loading each group's detail on
' HiloAutomatico and processing its rows on HiloAutomaticoDet, paced by TimerDetalleAuto. Each
' walk keeps its place in a row cursor field, so a timer tick can resume where the previous worker
' run finished.
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Filtering.Templates
Imports System.IO
Imports DevExpress.XtraGrid.Regions
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Utilitarios


Public Class AuditoriaCosto

    ''' <summary>
    ''' Group rows for the top grid, filled on the hiloDatos worker thread and bound only after it
    ''' completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Detail rows of one group. The manual double-click load and the automatic group walk both
    ''' overwrite it, and the cost walks iterate the grid bound to it.
    ''' </summary>
    Dim TBDet As New DataTable
    Dim TBTemp As New DataTable
    ''' <summary>
    ''' Set by the worker-thread halves of the search and detail loads, then shown and cleared on
    ''' the UI thread by their completion halves.
    ''' </summary>
    Dim msg_error As String
    Dim BE As New Kardex_BE
    ''' <summary>
    ''' Inventory parameters loaded by inicio. Their coefficient threshold decides the top grid's
    ''' row colours, so they must be loaded before the grid paints rows.
    ''' </summary>
    Dim BE_Param As New ParametroInventarios_BE
    Dim BEMovimiento As New Almacen_Movimiento_BE
    Dim BLConsultaStock As New ConsultasStock_BL
    Dim BL
    Dim fechaActual As Date
    ''' <summary>
    ''' Error text from Kardex_Inicio, read by both completion handlers of the detail walks.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Index of the last group the automatic walk started; -1 means the walk starts again from the
    ''' first group.
    ''' </summary>
    Dim contador As Integer = -1
    ''' <summary>
    ''' True while a manually requested detail load is running, so the automatic timer keeps the
    ''' progress bar visible during it.
    ''' </summary>
    Dim doubleclic As Boolean = False

    ''' <summary>
    ''' Index of the last detail row dispatched by the manual walk; -1 means nothing is dispatched
    ''' yet or the walk has finished.
    ''' </summary>
    Dim contDet As Integer = -1
    ''' <summary>
    ''' Automatic counterpart of contDet. While it is not -1, TimerProceso refuses to start the next
    ''' group.
    ''' </summary>
    Dim contDetAuto As Integer = -1
    ''' <summary>
    ''' Raised when a walk dispatches rows. Completion handlers report success and run the final
    ''' step only while it is true, and lower it after each row.
    ''' </summary>
    Dim Recalcular_Kardex_Inicio As Boolean
    Dim Recalcular_Kardex As Boolean
    ''' <summary>
    ''' When true, TimerProceso skips its group dispatch for that tick.
    ''' </summary>
    Dim flag_Reproceso As Boolean

    ''' <summary>
    ''' Runs on form load. Sets the range from the first of the current month to today and reads the
    ''' inventory parameters.
    ''' </summary>
    Public Sub inicio()
        flag_Reproceso = False
        fechaActual = Today()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        BE_Param = ParametroInventarios_BL.Obtener
    End Sub
    ''' <summary>
    ''' Exports the top grid to a new .xls path built from a temp file name plus a suffix, then
    ''' opens it with the application associated with that extension.
    ''' </summary>
    Public Sub exportar()
        Dim pat As String = My.Computer.FileSystem.GetTempFileName & "_datosCab.xls"
        gvPrincipal.ExportToXls(pat)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(pat)
    End Sub
    ''' <summary>
    ''' Same export as exportar, for the detail grid.
    ''' </summary>
    Public Sub exportarDet()
        Dim path As String = My.Computer.FileSystem.GetTempFileName & "_datosDet.xls"
        gvDetalle.ExportToXls(path)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(path)
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows progress, locks input, and loads groups in the background. RunWorkerAsync throws if
    ''' hiloDatos is already busy.
    ''' </summary>
    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        bloqueaBotones(False)

        hiloDatos.RunWorkerAsync()


    End Sub
    ''' <summary>
    ''' Enables or disables the filter editors, buttons and search control in GroupControl1, plus
    ''' the large bar buttons whose Tag is empty. Tagged bar buttons keep their state.
    ''' </summary>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrl In GroupControl1.Controls
            If (TypeOf (ctrl) Is LookUpEdit) Or TypeOf (ctrl) Is SimpleButton Or TypeOf (ctrl) Is DateEdit Or TypeOf (ctrl) Is SpinEdit Or TypeOf (ctrl) Is TextEdit Then
                ctrl.enabled = sw
            End If

            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next

        For Each itemx In BarManager1.Items
            If TypeOf (itemx) Is DevExpress.XtraBars.BarLargeButtonItem Then
                If itemx.tag = "" Then
                    itemx.enabled = sw
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs on the hiloDatos thread. Errors are kept in msg_error instead of being raised, so
    ''' actualizar_fin can report them.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = AuditoriaCosto_BL.GetProductoParaReprocesarCosto(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), "")
        Catch ex As Exception
            msg_error = ex.Message

        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread once the group load ends. It always unlocks input, and it binds TB
    ''' only when no error was recorded.
    ''' </summary>
    Public Sub actualizar_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)


        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub
    ''' <summary>
    ''' Starts the repeating timer and also dispatches the first detail row at once. Later ticks
    ''' dispatch the next row when HiloDetalle is free.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        TimerDetalle.Start()
        ProcesarCostos()


    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Clears the detail grid before reloading it, so rows from the previous group are not shown
    ''' during the load.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        gcDetalle.DataSource = Nothing
        detalle()
    End Sub
    ''' <summary>
    ''' A double-click is ignored while a detail load is still running. The top grid is disabled
    ''' because detalle_inicio reads its focused row from the worker thread.
    ''' </summary>
    Public Sub detalle()

        If BackgroundWorker1.IsBusy Then

        Else
            doubleclic = True
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
            gcPrincipal.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Filters the detail by the marca, categoria and linea of the focused group row, within the
    ''' selected dates.
    ''' </summary>
    Public Sub detalle_inicio()
        Try
            TBDet = AuditoriaCosto_BL.Listar_Detalle(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), gvPrincipal.GetFocusedRowCellValue("marca"), gvPrincipal.GetFocusedRowCellValue("categoria"), gvPrincipal.GetFocusedRowCellValue("linea"))
        Catch ex As Exception
            msg_error = ex.Message

        End Try
    End Sub
    ''' <summary>
    ''' Re-enables the top grid and clears doubleclic whether or not the load failed.
    ''' </summary>
    Public Sub detalle_fin()


        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)

        gcPrincipal.Enabled = True
        doubleclic = False
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()

        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()
    End Sub

    ''' <summary>
    ''' Colours group rows by their coef display text, with a blank value counted as 0. With a
    ''' threshold of 1.5, coef 2.0 turns orange, while 1.2 or blank turns yellow.
    ''' </summary>
    Private Sub gvPrincipal_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvPrincipal.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender

        If (e.RowHandle >= 0) Then

            Dim CategoryName As String
            CategoryName = View.GetRowCellDisplayText(e.RowHandle, View.Columns("coef"))
            If CategoryName = "" Then
                CategoryName = "0"
            End If
            If Decimal.Parse(CategoryName) >= Decimal.Parse(BE_Param.Audit_costo_valorcoeficiente) Then
                e.Appearance.BackColor = Color.Orange
                e.Appearance.BackColor2 = Color.Orange


            Else
                e.Appearance.BackColor = Color.Yellow
                e.Appearance.BackColor2 = Color.Yellow

            End If

        End If
    End Sub
    ''' <summary>
    ''' Columns are addressed by position, so a change in the detail query's column order changes
    ''' the colours. Column 9 equal to "N" gives green, anything else red, and columns 5 and 13 both
    ''' zero override either colour with orange.
    ''' </summary>
    Private Sub gvDetalle_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvDetalle.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        If (e.RowHandle >= 0) Then
            Dim CategoryName As String
            CategoryName = View.GetRowCellDisplayText(e.RowHandle, View.Columns(9))
            If CategoryName.ToUpper = "N" Then
                e.Appearance.BackColor = Color.LightGreen
            Else
                e.Appearance.BackColor = Color.Red
            End If

            If Decimal.Parse(View.GetRowCellDisplayText(e.RowHandle, View.Columns(5))) = 0 And Decimal.Parse(View.GetRowCellDisplayText(e.RowHandle, View.Columns(13))) = 0 Then
                e.Appearance.BackColor = Color.Orange

            End If
        End If
    End Sub
    Private Sub btnVerKardex_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub
    ''' <summary>
    ''' Opens the kardex form as a child of the same MDI parent for the focused detail row's product
    ''' and warehouse, using this form's date range in cost mode.
    ''' </summary>
    Public Sub Kardex_Producto()
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim Kardex = New KardexProducto
            Kardex.MdiParent = Me.MdiParent

            Kardex.Codigo_Almacen = gvDetalle.GetFocusedRowCellValue("idalmacen")
            Kardex.Id_Registro = gvDetalle.GetFocusedRowCellValue("codigo_producto")
            Kardex.Fecha_Ini = CDate(deFechaInicio.EditValue)
            Kardex.Fecha_Fin = CDate(deFechaFin.EditValue)
            Kardex.Costos = True

            If Kardex.Visible = True Then
                Kardex.Focus()
                Kardex.Cargar_Datos()
            Else
                Kardex.Show()
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnExportarCab_Click(sender As System.Object, e As System.EventArgs) Handles btnExportarCab.Click
        exportar()
    End Sub
    Private Sub btnExportDet_Click(sender As System.Object, e As System.EventArgs) Handles btnExportDet.Click
        exportarDet()
    End Sub

    ''' <summary>
    ''' Runs on HiloDetalle for the focused detail row. The kardex is recalculated only when
    ''' flag_Reprocesar is "S", but the product's cost update runs for every row, dated today.
    ''' </summary>
    Public Sub Kardex_Inicio()

        Msje_Error = ""
        Try
            If gvDetalle.GetFocusedRowCellValue("flag_Reprocesar") = "S" Then


                Dim result As Boolean = ConsultasStock_BL.Kardex_Producto_Recalculo(gvDetalle.GetFocusedRowCellValue("codigo_producto"), gvDetalle.GetFocusedRowCellValue("idalmacen"), CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue))
            End If
            AuditoriaCosto_BL.ActualizarCostosProductoDetalle(Today, gvDetalle.GetFocusedRowCellValue("codigo_producto"), gvDetalle.GetFocusedRowCellValue("idalmacen"))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread after each manual row. When the failed row is the last one, the walk
    ''' ends without Procesar_Costos.
    ''' </summary>
    Public Sub Kardex_Fin()
        Try
            bloqueaBotones(True)
            If Msje_Error <> "" Then


                AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
                If gvDetalle.DataRowCount - 1 = contDet Then
                    contDet = -1
                    TimerDetalle.Stop()
                    beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If



            Else
                ' Only the last row triggers the final step. With 3 rows, contDet takes the values
                ' 0, 1 and 2, and the completion of row 2 (3 - 1 = 2) runs Procesar_Costos over
                ' all of TBDet and resets the walk.
                If Recalcular_Kardex_Inicio Then
                    AlertControl1.Show(Me, "Exito", "El proceso de Recalculo del producto " & gvDetalle.GetFocusedRowCellValue("codigo_producto") & " se realizo con exito", "", My.Resources.ok)
                    btnActualizar.Enabled = True
                    btnBuscar.Enabled = True
                    btnSalir.Enabled = True
                    beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Recalcular_Kardex_Inicio = False
                    If gvDetalle.DataRowCount - 1 = contDet Then
                        AuditoriaCosto_BL.Procesar_Costos(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), TBDet, "N")
                        contDet = -1
                        TimerDetalle.Stop()
                    End If

                    ' *******************************************************
                    ' Fin Proceso
                    ' *******************************************************

                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches at most one detail row per call. It is called by the button and then by every
    ''' TimerDetalle tick, and it stops the timer when there is nothing to process.
    ''' </summary>
    Private Sub ProcesarCostos()
        If IsNothing(TBDet) Then
            TimerDetalle.Stop()
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Return
        End If
        If TBDet.Rows.Count = 0 Then
            TimerDetalle.Stop()
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Return
        End If

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        Recalcular_Kardex_Inicio = True

        ' The condition works out to i > contDet. With contDet = 1, rows 0 and 1 are skipped, row
        ' 2 is focused and started, and at row 3 the busy worker ends the call.
        If IsNothing(TBDet) = False Then
            For i = 0 To gvDetalle.DataRowCount - 1
                If contDet <> i And (i > contDet Or contDet = -1) Then
                    If HiloDetalle.IsBusy Then
                        Exit Sub
                    Else
                        ' The row is focused before the worker starts, because Kardex_Inicio reads
                        ' the product and warehouse from the focused row.
                        gvDetalle.FocusedRowHandle = i
                        ' Compared before contDet advances, so this text shows only when a call
                        ' finds the walk already past its last row.
                        If gvDetalle.DataRowCount - 1 = contDet Then
                            lblProceso.Text = "Actualizando Prodcuto Costo"
                        Else
                            lblProceso.Text = "Procesando recalculo de Kardek :" & gvDetalle.GetFocusedRowCellValue("codigo_producto")
                        End If

                        Dim dr As DataRow = gvDetalle.GetDataRow(i)
                        HiloDetalle.RunWorkerAsync()
                        ' Recorded after starting the worker, so the next tick resumes after this
                        ' row.
                        contDet = i
                    End If
                End If
            Next
        End If


    End Sub
    ''' <summary>
    ''' Automatic mode. Each tick refreshes the lock state from the two workers and, unless
    ''' flag_Reproceso is set, tries to start the next group.
    ''' </summary>
    Private Sub TimerProceso_Tick(sender As System.Object, e As System.EventArgs) Handles TimerProceso.Tick
        Try
            ' While either automatic worker is busy, input stays locked and progress is shown.
            ' When both are idle, input is unlocked and progress shows only during a manual detail
            ' load.
            If Not flag_Reproceso And chkIniciarProceso.EditValue = True Then
                If HiloAutomatico.IsBusy = False And HiloAutomaticoDet.IsBusy = False Then
                    bloqueaBotones(True)
                    If Me.doubleclic = True Then
                        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    Else
                        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    End If

                Else
                    'Desactivamos botons mientras el proceso se esta ejecutando
                    bloqueaBotones(False)
                    beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                End If

                ' At most one group is started per tick. The loop stops as soon as HiloAutomatico
                ' is busy or a group's detail walk is still in progress, and later ticks move to
                ' the next group.
                For i = 0 To gvPrincipal.DataRowCount - 1
                    If HiloAutomatico.IsBusy Or contDetAuto <> -1 Then
                        flag_Reproceso = False
                        Exit Sub
                    End If
                    ' And binds tighter than Or, so this means i > contador or contador = -1.
                    ' After the last group nothing more starts until the check box is toggled,
                    ' which resets contador.
                    If i <> contador And i >= contador Or contador = -1 Then
                        gvPrincipal.FocusedRowHandle = i
                        ' Resetting the detail cursor here lets the new group's walk start at its
                        ' first row.
                        contDetAuto = -1
                        contador = i
                        ProcesoAutomatico()

                    End If
                Next
            End If

            ' flag_Reproceso stays true only when both automatic workers are busy at the end of
            ' the tick.
            If HiloAutomatico.IsBusy = False Or HiloAutomaticoDet.IsBusy = False Then
                flag_Reproceso = False
            Else
                flag_Reproceso = True
            End If
        Catch ex As Exception
            ' Logs the focused group's keys, so a failed tick can be traced to its group.
            ErrorLog("TimerProceso :" & gvPrincipal.GetFocusedRowCellValue("marca") & "-" & gvPrincipal.GetFocusedRowCellValue("categoria") & "-" & gvPrincipal.GetFocusedRowCellValue("linea") & " : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the focused group's detail in the background. FinProcesoAutomatico then starts the row
    ''' walk.
    ''' </summary>
    Private Sub ProcesoAutomatico()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        HiloAutomatico.RunWorkerAsync()


    End Sub
    ''' <summary>
    ''' Runs on HiloAutomatico. On failure TBDet becomes Nothing, which makes FinProcesoAutomatico
    ''' skip the row walk and leaves contDetAuto at -1, so the timer can move on to the next group.
    ''' </summary>
    Private Sub InicioProcesoAutomatico()
        Try
            TBDet = AuditoriaCosto_BL.Listar_Detalle(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), gvPrincipal.GetFocusedRowCellValue("marca"), gvPrincipal.GetFocusedRowCellValue("categoria"), gvPrincipal.GetFocusedRowCellValue("linea"))
        Catch ex As Exception
            TBDet = Nothing
            ErrorLog("InicioProcesoAutomatico : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Binds the new detail before walking it, because ProcesarCostosDetalle iterates and focuses
    ''' rows of gvDetalle, not of TBDet.
    ''' </summary>
    Private Sub FinProcesoAutomatico()


        gcDetalle.DataSource = TBDet
        gvDetalle.BestFitColumns()
        gvDetalle.RefreshData()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If TBDet IsNot Nothing Then
            TimerDetalleAuto.Start()
            ProcesarCostosDetalle()
        End If

    End Sub

    Private Sub HiloAutomatico_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles HiloAutomatico.DoWork
        InicioProcesoAutomatico()
    End Sub


    Private Sub HiloAutomatico_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles HiloAutomatico.RunWorkerCompleted
        FinProcesoAutomatico()
    End Sub
    ''' <summary>
    ''' Stops the manual timer and starts the automatic row worker only if it is idle.
    ''' </summary>
    Private Sub DetalleAutomatico()
        TimerDetalle.Stop()
        If HiloAutomaticoDet.IsBusy Then

        Else
            HiloAutomaticoDet.RunWorkerAsync()

        End If

    End Sub
    ''' <summary>
    ''' Automatic counterpart of Kardex_Inicio. Errors go to the log file and are not stored in
    ''' Msje_Error.
    ''' </summary>
    Private Sub InicioDetalleAutomatico()
        Try

            If gvDetalle.GetFocusedRowCellValue("flag_Reprocesar") = "S" Then


                Dim result As Boolean = ConsultasStock_BL.Kardex_Producto_Recalculo(gvDetalle.GetFocusedRowCellValue("codigo_producto"), gvDetalle.GetFocusedRowCellValue("idalmacen"), CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue))
            End If
            AuditoriaCosto_BL.ActualizarCostosProductoDetalle(Today, gvDetalle.GetFocusedRowCellValue("codigo_producto"), gvDetalle.GetFocusedRowCellValue("idalmacen"))


        Catch ex As Exception
            ErrorLog("Error en el metodo ActualizarCostosProductoDetalle : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after each automatic row. Resetting contDetAuto to -1 after the last
    ''' row is what lets TimerProceso start the next group.
    ''' </summary>
    Private Sub FinDetalleAutomatico()


        bloqueaBotones(True)
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            If gvDetalle.DataRowCount - 1 = contDetAuto Then
                TimerDetalleAuto.Stop()
                contDetAuto = -1
            End If


        Else
            If Recalcular_Kardex_Inicio Then ' validar que fue true. asi se realizo el proceso.
                AlertControl1.Show(Me, "Exito", "El proceso de Recalculo del producto " & gvDetalle.GetFocusedRowCellValue("codigo_producto") & " se realizo con exito", "", My.Resources.ok)
                btnActualizar.Enabled = True
                btnBuscar.Enabled = True
                btnSalir.Enabled = True
                ' *******************************************************
                ' Fin Proceso
                ' *******************************************************
                Recalcular_Kardex_Inicio = False
                ' After the group's last row, Procesar_Costos runs over the whole group detail and
                ' the row timer stops.
                If gvDetalle.DataRowCount - 1 = contDetAuto Then
                    AuditoriaCosto_BL.Procesar_Costos(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), TBDet, "N")
                    TimerDetalleAuto.Stop()
                    contDetAuto = -1
                End If
            End If
        End If

    End Sub
    Private Sub HiloAutomaticoDet_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles HiloAutomaticoDet.DoWork
        InicioDetalleAutomatico()
    End Sub
    Private Sub HiloAutomaticoDet_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles HiloAutomaticoDet.RunWorkerCompleted
        FinDetalleAutomatico()
    End Sub

    ''' <summary>
    ''' Starts or stops the automatic walk. Either way the group cursor is reset, so the next start
    ''' begins at the first group.
    ''' </summary>
    Private Sub chkIniciarProceso_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkIniciarProceso.CheckedChanged
        If chkIniciarProceso.Checked Then
            ErrorLog("Iniciando Proceso de Auditoria")
            TimerProceso.Start()
        Else
            TimerProceso.Stop()
        End If
        contador = -1

    End Sub

    ''' <summary>
    ''' Opens the statistics form as a modal dialog, with both of its dates set to today.
    ''' </summary>
    Private Sub btnVerEstadistica_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerEstadistica.ItemClick


        Dim st = New AuditoriaCostoEstadistica

        st.deFechaInicio.EditValue = Today
        st.deFechaFin.EditValue = Today

        st.ShowDialog()
    End Sub

    Private Sub TimerDetalle_Tick(sender As System.Object, e As System.EventArgs) Handles TimerDetalle.Tick
        ProcesarCostos()
    End Sub
    ''' <summary>
    ''' Automatic counterpart of ProcesarCostos, and dispatches at most one row per call. The
    ''' emptiness check is on TB, the group table, and contDetAuto is set before the worker starts.
    ''' </summary>
    Private Sub ProcesarCostosDetalle()
        Dim dataRowText As String

        Try
            If IsNothing(TBDet) Then
                AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
                Return
            End If
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
                Return
            End If

            Recalcular_Kardex_Inicio = True
            If IsNothing(TBDet) = False Then
                For i = 0 To gvDetalle.DataRowCount - 1
                    If contDetAuto <> i And (i > contDetAuto Or contDetAuto = -1) Then
                        If HiloAutomaticoDet.IsBusy Then
                            Exit Sub
                        Else
                            gvDetalle.FocusedRowHandle = i
                            contDetAuto = i
                            lblProceso.Text = "Procesando recalculo de Kardek :" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & " - " & gvDetalle.GetFocusedRowCellValue("almacen")
                            ' Kept outside the loop so the catch block can name the product and
                            ' warehouse being processed.
                            dataRowText = gvDetalle.GetFocusedRowCellValue("codigo_producto") & " - " & gvDetalle.GetFocusedRowCellValue("almacen")
                            Dim dr As DataRow = gvDetalle.GetDataRow(i)


                            HiloAutomaticoDet.RunWorkerAsync()
                        End If
                    End If
                Next


            End If

        Catch ex As Exception
            ErrorLog("ProcesarCostosDetalle - " & dataRowText & " :" & ex.Message)
        End Try
    End Sub
    Private Sub TimerDetalleAuto_Tick(sender As System.Object, e As System.EventArgs) Handles TimerDetalleAuto.Tick
        ProcesarCostosDetalle()
    End Sub

    Private Sub HiloEstadisticaCostoUnitario_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles HiloEstadisticaCostoUnitario.DoWork
        InicioHiloEstadisticaCostoUnitario()
    End Sub


    Private Sub HiloEstadisticaCostoUnitario_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles HiloEstadisticaCostoUnitario.RunWorkerCompleted
        FinHiloEstadisticaCostoUnitario()
    End Sub
    Private Sub InicioHiloEstadisticaCostoUnitario()

    End Sub

    Private Sub FinHiloEstadisticaCostoUnitario()

    End Sub

    Private Sub HiloDetalle_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles HiloDetalle.DoWork
        Kardex_Inicio()
    End Sub

    Private Sub HiloDetalle_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles HiloDetalle.RunWorkerCompleted
        Kardex_Fin()

    End Sub
    ''' <summary>
    ''' Appends one line, stamped with the current short date and long time, to a log file at a
    ''' fixed path. It is Shared, so it can be called without a form instance.
    ''' </summary>
    Public Shared Sub ErrorLog(ByVal sErrMsg As String)
        Dim path As String
        path = "C:\Torberio-Data\torberiolog.txt"
        Try


            Dim sErrorTime, anio, sMonth, dia, sHour, sMinute, sSecond, sErrorDate, sFullLog As String
            anio = DateTime.Now.Year.ToString
            sMonth = DateTime.Now.Month.ToString
            dia = DateTime.Now.Day.ToString

            sErrorDate = anio & sMonth & dia
            sErrorTime = "" & DateTime.Now.ToShortDateString & " " & DateTime.Now.ToLongTimeString & " ==> "

            Dim sw As New StreamWriter(path, True)
            sFullLog = sErrorTime
            sw.WriteLine(sFullLog & sErrMsg)
            sw.Flush()
            sw.Close()
        Catch ex As Exception
            ' If the write fails because the folder is missing, the folder is created and the
            ' write is retried once. Other failures are swallowed, so logging never throws to its
            ' callers.
            Dim fileTemp As New FileInfo(path)
            If Not IO.Directory.Exists(fileTemp.DirectoryName) Then
                IO.Directory.CreateDirectory(fileTemp.DirectoryName)

                ErrorLog(sErrMsg)
            End If

        End Try
    End Sub
End Class
