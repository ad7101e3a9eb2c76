' Wires the toolbar items, buttons and form events of a DevExpress form that holds a banded grid,
' a customer search control, two date editors and a background worker. Each handler only forwards
' to a routine of the class: load runs Inicio, the refresh bar item and the search button both run
' Actualizar, and the export, audit and cancellation items each run their own routine. The
' worker's DoWork runs Actualizar_Inicio off the UI thread, and its completion runs Actualizar_Fin
' on the thread that started it, normally the UI thread, so the two form the start and end of one
' background run. Closing the form is guarded while that worker is still running.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports System.ComponentModel

Partial Public Class Con_Estado_Cuenta_x_Cobrar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every control is declared WithEvents, which is what lets the Handles clauses below attach to
    ''' its events; removing WithEvents from a field breaks the matching handler at compile time.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Only its DoWork and RunWorkerCompleted events are handled in this class part, and its IsBusy
    ''' flag decides whether closing needs confirmation.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar4 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnCancelacion As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents busCliente As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

    ''' <summary>
    ''' Binds through Handles Me.FormClosing, not through its name, so the name has no effect. With
    ''' no worker running, the form closes without asking.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If BackgroundWorker1.IsBusy Then
            ' Yes asks the worker to stop and lets the close go ahead; No, Cancel or dismissing
            ' the box sets e.Cancel and keeps the form open with the query still running.
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' CancelAsync only sets CancellationPending and returns at once without waiting,
                ' so the form closes while DoWork may still be running; it also requires
                ' WorkerSupportsCancellation to be True, or it throws InvalidOperationException.
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inicio runs once per load, before the form is first shown.
    ''' </summary>
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Both close paths call Close, so each one passes through the FormClosing prompt above.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same effect as btnSalir, but for the button placed on the form itself.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The bar item and btnBuscar both call Actualizar, so a refresh and a search run the same
    ''' routine.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Call Actualizar()
    End Sub

    ''' <summary>
    ''' Forwards to Exportar with no checks of its own, so any rule about when export is allowed
    ''' lives in that routine.
    ''' </summary>
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Call Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Call Auditoria()
    End Sub

    'Inicio de la Informacion'
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs on a thread-pool thread, so Actualizar_Inicio must not touch controls directly; an
        ' exception it throws is caught by the worker and reported as Error in RunWorkerCompleted
        ' rather than crashing the form.
        Call Actualizar_Inicio()
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Raised after DoWork ends, whether it finished, failed or was cancelled; the arguments e,
        ' which carry Error and Cancelled, are not handed to Actualizar_Fin.
        Call Actualizar_Fin()
    End Sub
   
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
       Call Actualizar()
    End Sub

    ''' <summary>
    ''' Forwards to Cancelacion; this is separate from the worker's CancelAsync, which in this class
    ''' part only the closing prompt calls.
    ''' </summary>
    Private Sub btnCancelacion_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelacion.ItemClick
        Call Cancelacion()
    End Sub
End Class
