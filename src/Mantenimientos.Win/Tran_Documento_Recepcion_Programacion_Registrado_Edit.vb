' A DevExpress form that lists reception document headers in a banded grid and loads them on a
' background thread. On Load, Inicio first shows or hides the export and audit buttons according
' to the user's access rights. It then colours the grid's first four format conditions from the
' TB_Estados table and calls Actualizar. Actualizar starts BackgroundWorker1, whose DoWork fills
' TB through Documento_Recepcion_BL using Filtro. Errors are passed to RunWorkerCompleted through
' the shared Msje_Error rather than thrown.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Logistica
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports Utilitarios
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports System.ComponentModel

Partial Public Class Tran_Documento_Recepcion_Programacion_Registrado_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Dolares As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Read on the worker thread through its backing field _Filtro, so it must be assigned before
    ''' the form is shown, because Load starts the query at once.
    ''' </summary>
    Public Property Filtro As String
    Public Property Filas As DataRow()

    ''' <summary>
    ''' While a load is running, only a Yes answer lets the form close. No and Cancel both set
    ''' e.Cancel and keep it open. CancelAsync only records a cancellation request, and the close
    ''' goes ahead without waiting for the worker to stop.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit paths set Tag to "0" before closing, so whoever reads Tag afterwards sees the
        ' same value from either button.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub BandedGridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView1.CellValueChanging
        ' For the "ok" check column, the new value is written to the focused cell and the row is
        ' posted right away. This way a click changes the bound data without waiting for the cell
        ' to lose focus.
        If e.Column.FieldName = "ok" Then
            BandedGridView1.SetFocusedValue(e.Value)
            BandedGridView1.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#Region "Procesos Segundo Plano"

    ''' <summary>
    ''' Runs on a worker thread, so Actualizar_Inicio only touches data and never the form's
    ''' controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

#End Region

    Public Sub Valida_Usuario()
        Try
            ' IIf returns Object, and the result is converted back to BarItemVisibility on
            ' assignment. If EsAccesible is true the button is always shown, and otherwise it is
            ' never shown.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Doc_Recepcion_Reporte, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Doc_Recepcion_Reporte, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            ' If the access check fails, the buttons keep their designer visibility and only an
            ' alert is shown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            Valida_Usuario()

            Dim Estados As DataRow()

            Dim En_Programacion_rows As DataRow()

            Dim Programado_Rows As DataRow()

            Dim Completo_Rows As DataRow()

            ' Each format condition index is tied to one status code: 0 to '09', 1 to '14', 2 to
            ' '26' and 3 to '05'. The grid must define at least four conditions in this order.
            Estados = TB_Estados.Select("codigo_estado='09'")
            ' id_color holds a packed ARGB integer, which is passed directly to Color.FromArgb. If
            ' a code has no row in TB_Estados, indexing (0) throws. The Catch then shows the alert
            ' and Actualizar is skipped, so no data is loaded.
            BandedGridView1.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(Estados(0).Item("id_color"))

            En_Programacion_rows = TB_Estados.Select("codigo_estado='14'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(En_Programacion_rows(0).Item("id_color"))


            Programado_Rows = TB_Estados.Select("codigo_estado='26'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(Programado_Rows(0).Item("id_color"))

            Completo_Rows = TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(Completo_Rows(0).Item("id_color"))

            ' Called only after every colour has been set, so the grid is styled before rows
            ' arrive.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub

    Public Sub Actualizar()
        ' Shows the marquee progress bar and disables save and audit while the query is running.
        ' RunWorkerAsync throws if the worker is already busy, so it must not be called again
        ' before the previous run completes.
        BarEditItem1.Visibility = BarItemVisibility.Always
        btnGrabar.Enabled = False
        btnAuditoria.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub Actualizar_Inicio()
        ' Cleared at the start of each run so an old message from a previous load is not reported
        ' again.
        Msje_Error = ""

        Try
            ' The two leading arguments are passed as Nothing, and only the filter narrows the
            ' header list. The result replaces TB as a whole.
            TB = Documento_Recepcion_BL.Listar_Todos_Cabecera(Nothing, Nothing, _Filtro)
        Catch ex As Exception
            ' The exception is stored instead of rethrown, so the worker always finishes normally.
            ' The message is then available in Msje_Error when RunWorkerCompleted runs on the UI
            ' thread.
            Msje_Error = ex.Message
        End Try
    End Sub

End Class
