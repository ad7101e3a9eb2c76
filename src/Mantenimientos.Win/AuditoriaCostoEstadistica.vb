' Lists cost-audit statistics for a chosen date range in two DevExpress grids, a header grid and a
' detail grid, and exports either grid to Excel. Loading runs on the hiloDatos background worker.
' actualizar locks the controls and starts the worker, actualizar_inicio fetches the data off the
' UI thread, and actualizar_fin binds the results back on the UI thread. The shared fields TB,
' TBDet and msg_error carry data and errors between the two threads.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports SPM
Imports Utilitarios
Imports DevExpress
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Google.Apis.Auth.OAuth2

Public Class AuditoriaCostoEstadistica

#Region "Declaraciones y Variables Globales"
    ''' <summary>
    ''' TB and TBDet are replaced on each successful query; after a failed query they keep the
    ''' previous results.
    ''' </summary>
    Private TB As New DataTable
    Private TBDet As New DataTable
    Private TBTemp As New DataTable
    Dim dts As New DataSet
    ''' <summary>
    ''' Set only by actualizar_inicio on the worker thread and read and cleared by actualizar_fin
    ''' after the worker completes.
    ''' </summary>
    Dim msg_error As String
    Dim BL As Object
    Dim fechaActual As Date
    Dim Msje_Error As String
    Dim contador As Integer = -1
    Dim Recalcular_Kardex_Inicio As Boolean
    Dim Recalcular_Kardex As Boolean
    Dim flag_Reproceso As Boolean
#End Region

#Region "Métodos y Funciones"


    ''' <summary>
    ''' Runs on form Load, so the grids fill once with the default date range before any search.
    ''' </summary>
    Public Sub inicio()
        flag_Reproceso = False
        fechaActual = Today
        actualizar()
    End Sub

    Public Sub exportar()

        'Exportar a XLS con Devexpress
        Dim vRutaTemp As String = My.Computer.FileSystem.GetTempFileName & "_datosCab.xls"
        gvPrincipal.ExportToXls(vRutaTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls.
        System.Diagnostics.Process.Start(vRutaTemp)
    End Sub

    Public Sub exportarDet()
        'Exportar a XLS con Devexpress
        Dim vRutaTemp As String = My.Computer.FileSystem.GetTempFileName & "_datosDet.xls"
        gvDetalle.ExportToXls(vRutaTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(vRutaTemp)
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Buttons must stay disabled until completion, because RunWorkerAsync throws if the worker is
    ''' still busy.
    ''' </summary>
    Public Sub actualizar()
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        ' Toggles the editors, buttons and search control inside GroupControl1, plus large bar
        ' buttons.
        For Each ctrl In Me.GroupControl1.Controls
            If TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is SimpleButton Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf ctrl Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next

        For Each bt In Me.BarManager1.Items
            If TypeOf bt Is BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are never toggled, so tagging a button keeps
                ' its current state during loads.
                If bt.tag = "" Then
                    bt.enabled = sw
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread; exceptions are caught here so the completion handler can report
    ''' them.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            dts = AuditoriaCosto_BL.GetLogAuditoriaCostoEstadistica(deFechaInicio.EditValue, deFechaFin.EditValue, "")
            TB = dts.Tables(0)
            ' The query result must hold at least two tables: index 0 feeds the header grid, index
            ' 1 the detail grid.
            TBDet = dts.Tables(1)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        ' msg_error starts as Nothing, which VB compares as equal to "", so a first run without
        ' errors binds the grids.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so the next successful run is not reported as an error.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' Column widths are refitted after every rebind because the columns come from the
            ' returned table.
            gvPrincipal.BestFitColumns()
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub
#End Region

#Region "Eventos"

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnExportarCab_Click(sender As System.Object, e As System.EventArgs) Handles btnExportarCab.Click
        exportar()
    End Sub

    Private Sub btnExportDet_Click(sender As System.Object, e As System.EventArgs) Handles btnExportDet.Click
        exportarDet()
    End Sub


#End Region

End Class
