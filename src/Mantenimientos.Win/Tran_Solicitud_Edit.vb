' Declares the designer side of a DevExpress edit form: its toolbar items, grid with columns and a
' lookup repository, date editor, worker search control and action buttons. It also holds private
' state: an entity object, three DataTables, and audit, number and edit-mode values. The
' constructor must call InitializeComponent before any control field is used. Dispose releases the
' designer container and then hands off to the base form.
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that Handles clauses can attach to it. Assigning a
    ''' new instance to one of these fields moves its handlers to the new object.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents busTrabajador As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbUM As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnReEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExtornar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRechazar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRecepcionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDistribucion As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' The entity and the three tables are created along with the form instance, so they are not
    ''' Nothing before any code assigns them.
    ''' </summary>
    Private BE As New Compra_Solicitud_BE
    Private TB As New DataTable
    Private TB_Dist As New DataTable

    Private TB_UM As New DataTable
    ''' <summary>
    ''' These keep their default values of zero and False, because the constructor never sets them.
    ''' </summary>
    Private IdAuditoria As Integer
    Private Numero_Solicitud As Integer
    Private Editar As Boolean

    ''' <summary>
    ''' Until InitializeComponent runs, every control field is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container exists only when the designer created components. On the finalizer path,
        ' disposing is False and managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not a container existed, so the base form always gets to release
        ' its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
