' A DevExpress form class whose shown part holds its constructor, its disposal and its fields. The
' fields are a data table, two dates, a message string, an integer id and the form's controls. The
' controls include a toolbar with large buttons, a grid with its columns, two date editors,
' check-box repository items and a background worker. Class-level Dim fields are private but
' shared by every part of this partial class. The constructor must run InitializeComponent before
' any control field is used.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Comodato
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The table is created empty with each form instance, so it is never Nothing even before any
    ''' data is loaded into it.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Both dates are value types, so until they are assigned they hold Date.MinValue, not Nothing.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    Dim Msje_Error As String
    ''' <summary>
    ''' Starts at 0 until some code assigns it.
    ''' </summary>
    Dim IdAlmacen As Integer

    ''' <summary>
    ''' Every WithEvents control field stays Nothing until InitializeComponent creates it, so code
    ''' that touches controls must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is Nothing when the form has no non-visual components. Owned components
        ' are released only on an explicit dispose, when disposing is True, and not from a
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's handle and child controls are released
        ' even without a components container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields, and assigning a new instance to a
    ''' field moves those handlers to the new control.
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
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnAnular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkCerrado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
