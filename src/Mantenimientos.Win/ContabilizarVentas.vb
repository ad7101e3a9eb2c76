' Declares a DevExpress XtraForm, marked as designer-generated, whose fields hold a grid with its
' view and columns, a bar manager with large buttons and a marquee progress item, date, lookup,
' radio and check editors, an alert control and two BackgroundWorker components. Alongside the
' controls it keeps form-level state: three DataTables, a Voucher_BE instance, two message
' strings, a Boolean flag, a filter string, two further strings and two Decimal totals. The
' constructor builds the controls through InitializeComponent. Dispose releases the component
' container before handing off to the base form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContabilizarVentas
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents so that event handlers elsewhere in the partial class
    ''' can attach with Handles clauses. The instances are only assigned when InitializeComponent
    ''' runs, so each field is Nothing before that call.
    ''' </summary>
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Two separate BackgroundWorker fields are declared, here and hiloContabilizar below, so each
    ''' can carry its own DoWork and completion handlers and run independently of the other.
    ''' </summary>
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents bar As DevExpress.XtraBars.Bar
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblProgreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgTipoCatabilizacion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cboMes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnContabilizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hiloContabilizar As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnMarcaDesmarca As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerDocumento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents chkNoContabilizados As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeriodo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnAsientoCobranza As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer

    ''' <summary>
    ''' The three tables are created empty when the form is constructed, so code reading them never
    ''' meets Nothing, only zero rows until they are filled.
    ''' </summary>
    Private TB As New DataTable
    Private TBPersonasVinculadas As New DataTable
    Private TBFormaPago As New DataTable
    Private BEVou As New Voucher_BE
    ''' <summary>
    ''' Both message strings start as Nothing rather than an empty string, unlike filtro below.
    ''' </summary>
    Private msg_error As String
    Private msg_error_contabilizar As String
    Private marca As Boolean
    Private filtro As String = ""
    ''' <summary>
    ''' Dim at class level gives Private access, the same as the Private fields around it; both
    ''' strings start empty.
    ''' </summary>
    Dim libro_cobranza As String = ""
    Dim libro_ventas As String = ""
    ''' <summary>
    ''' Both Decimal totals start at 0 until assigned.
    ''' </summary>
    Private imp_total_soles As Decimal
    Private imp_total_dolares As Decimal

    ''' <summary>
    ''' In Visual Basic the field initializers above run before this body, so the DataTables and the
    ''' Voucher_BE instance already exist when InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is declared without New, so it is Nothing unless InitializeComponent assigns
        ' it, hence the check. When disposing is False the call comes from finalization, and
        ' managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, whether or not the container was released.
        MyBase.Dispose(disposing)
    End Sub

End Class
