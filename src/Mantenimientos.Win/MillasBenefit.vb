' Loads a date-bounded table from Documento_Transaccion_BL.ListaMillasBenefit on a background
' worker and shows it in a grid, with a sum on BENEFIT and a count on DOCUMENTO. actualizar
' captures the date texts, disables the controls and starts hiloDatos. actualizar_inicio runs on
' the worker and leaves either the table in TB or the exception text in msg_error. actualizar_fin
' runs on completion, re-enables the controls, then shows the error or binds TB.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class MillasBenefit

    ''' <summary>
    ''' TB and msg_error carry the worker's result to actualizar_fin; a Nothing msg_error compares
    ''' equal to "", so the first run counts as success.
    ''' </summary>
    Dim TB As New DataTable
    Dim msg_error As String
    Dim BL As New Documento_Transaccion_BL
    ''' <summary>
    ''' Filled on the UI thread before the worker starts, so the worker reads these fields instead
    ''' of the editors.
    ''' </summary>
    Dim fechaInicioTexto As String
    Dim fechaFinTexto As String

    Public Sub inicio()
        ' The default range runs from day 1 of the current month to today, so on day 17 it covers
        ' days 1 to 17.
        deFechaInicio.EditValue = New Date(Now.Year, Now().Month, 1)
        deFechaFin.EditValue = New Date(Now().Year, Now().Month, Now().Day)
    End Sub

    Public Sub exportar()
        ' The suffix is appended to the temp file's full name, which gives a new path beside the
        ' empty file that GetTempFileName creates.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_MillasBenefit.xlsX"
        gvPrincipal.ExportToXlsx(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        fechaInicioTexto = deFechaInicio.Text
        fechaFinTexto = deFechaFin.Text
        ' The controls are disabled first so that a second refresh is not started while the worker
        ' is busy, because RunWorkerAsync throws in that case.
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each C As Object In GroupControl1.Controls
            ' Only controls placed directly in GroupControl1 are toggled, since nested containers
            ' are not searched.
            If TypeOf (C) Is LookUpEdit Or TypeOf (C) Is SimpleButton Or TypeOf (C) Is DateEdit Or TypeOf (C) Is SpinEdit Or TypeOf (C) Is TextEdit Then C.enabled = sw
            If TypeOf (C) Is UC_Buscador_Nuevo Then C.enabled = sw
        Next

        For Each C As Object In BarManager1.Items
            If TypeOf (C) Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Large bar buttons with a non-empty Tag keep their state. An untagged item's
                ' Nothing tag equals "", so it is toggled.
                If C.tag = "" Then
                    C.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            TB = Documento_Transaccion_BL.ListaMillasBenefit(fechaInicioTexto, fechaFinTexto)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' msg_error is cleared so the next run starts clean. The early exit keeps the grid's
        ' previous rows.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        gcPrincipal.DataSource = TB

        ' BENEFIT gets a numeric format and a sum. DOCUMENTO gets a row count. Other columns keep
        ' their defaults.
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvPrincipal.Columns
            If col.FieldName = "BENEFIT" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            End If
            If col.FieldName = "DOCUMENTO" Then
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
            End If
        Next
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, _
                                         ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, _
                   ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

End Class
