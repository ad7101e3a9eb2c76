' A DevExpress form declares its toolbar, grid and search controls, holds four properties that
' callers set, and sends the save, export, audit and search buttons each to one method of the same
' class. The exit buttons store "0" in Tag and close the form. Loading runs through
' BackgroundWorker1: DoWork calls Actualizar_Inicio off the UI thread, then RunWorkerCompleted
' calls Actualizar_Fin. Closing during a run asks the user whether to cancel it. Valida_Usuario
' shows or hides the export and audit buttons from the access rights for Programa.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Chequera_Item_Registrado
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
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    ''' <summary>
    ''' Shared by the closing handler, which checks IsBusy, and by the DoWork and RunWorkerCompleted
    ''' handlers further down.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents busProveedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents Dolares As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

#Region "Propiedades"

    ''' <summary>
    ''' Each property setter below stores the value as given, with no validation and no change
    ''' notification.
    ''' </summary>
    Private _Filtro As String
    Public Property Filtro() As String
        Get
            Return _Filtro
        End Get
        Set(ByVal Value As String)
            _Filtro = Value
        End Set
    End Property

    Private _IdPersona As Integer
    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(ByVal Value As Integer)
            _IdPersona = Value
        End Set
    End Property

    Private _Filas() As DataRow
    Public Property Filas() As DataRow()
        Get
            ' Returns the stored array reference itself, so a caller holding it works on the same
            ' DataRow elements.
            Return _Filas
        End Get
        Set(ByVal Value() As DataRow)
            _Filas = Value
        End Set
    End Property

    ''' <summary>
    ''' Valida_Usuario passes this value to every access check, so it must be assigned before that
    ''' method is called.
    ''' </summary>
    Private _Programa As TelviZo.BusinessEntities.General.ePrograma
    Public Property Programa() As TelviZo.BusinessEntities.General.ePrograma
        Get
            Return _Programa
        End Get
        Set(ByVal Value As TelviZo.BusinessEntities.General.ePrograma)
            _Programa = Value
        End Set
    End Property


#End Region

#Region "Formularios Eventos"

    ''' <summary>
    ''' Prompts only while the worker is busy; an idle worker lets the form close without asking.
    ''' Only a Yes answer lets the form close mid-run, while No and Cancel both set e.Cancel and
    ''' keep it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' CancelAsync only raises CancellationPending, and the work stops early only if
                ' the code run from DoWork checks that flag. The form itself goes on closing
                ' straight away, since e.Cancel stays False.
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If

    End Sub


    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag is set to "0" before closing, so anything reading Tag after the form closes sees the
        ' same marker from either exit control.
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


    ''' <summary>
    ''' CellValueChanging fires while the editor still holds the new value, before it is posted. For
    ''' the "ok" column, SetFocusedValue writes e.Value into the focused row and UpdateCurrentRow
    ''' commits it to the data source, so a tick takes effect at once instead of when focus leaves
    ''' the cell.
    ''' </summary>
    Private Sub BandedGridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView1.CellValueChanging

        If e.Column.FieldName = "ok" Then
            Me.BandedGridView1.SetFocusedValue(e.Value)
            Me.BandedGridView1.UpdateCurrentRow()
        End If

    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so the work done from Actualizar_Inicio should not
    ''' touch form controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised once DoWork returns, also after a cancellation or an exception.
    ''' When the worker was started from the UI thread, it runs back on that thread, where updating
    ''' controls is allowed.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

#End Region

#Region "Metodos"

    Public Sub Valida_Usuario()
        Try
            ' IIf evaluates both branches and returns Object, which is converted to
            ' BarItemVisibility. An accessible right gives Always and a denied one gives Never, so
            ' the button is hidden rather than disabled.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(Me.Programa, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(Me.Programa, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            ' If the first access check throws, the second is skipped, so both buttons keep
            ' whatever visibility they had before. The error text is shown in a non-modal alert,
            ' not a message box.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
