' Partial form class declaring the pivot grid fields, labels and multi-select filter combos for
' warehouses, companies, movement types and categories, along with form-level state such as a date
' range, filter strings and working DataTables. The constructor builds the controls through
' InitializeComponent, and Dispose releases the designer's components container before the base
' form cleans up.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Imports DevExpress.XtraPivotGrid.ExportHelpers
Imports DevExpress.XtraNavBar

''' <summary>
''' Formulario para los dashboards de movimientos
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DMMovimientos
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the class attach to these pivot fields through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents PivotGridField78 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField79 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField80 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField81 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField82 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField83 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' CheckedComboBoxEdit lets the user tick several items at once, so each filter can hold
    ''' multiple selections.
    ''' </summary>
    Friend WithEvents cboAlmacenes As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboEmpresas As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents cboMovimiento As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCategoria As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Field initializers run before the constructor body, so these objects and tables already
    ''' exist when InitializeComponent executes.
    ''' </summary>
    Dim BE_PtoVta As New Parametro_Punto_Venta_BE
    Dim BEAlm As New Almacen_POS_BE
    ''' <summary>
    ''' Until assigned, both dates hold Date.MinValue.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' These DataTables start empty, with no columns or rows, until some code fills them.
    ''' </summary>
    Dim TB As New DataTable
    Dim Filtro As String
    Dim Almacen As String
    Dim msg_error As String
    Dim Flag_Logistica As Boolean
    Dim BLPlantillas As New PlantillaERP_BL
    Dim TBTemp As New DataTable
    Dim TBCategoria As New DataTable
    Dim TBMovimiento As New DataTable

    ''' <summary>
    ''' InitializeComponent must run first, otherwise every WithEvents control above stays Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is released only on an explicit Dispose, and only if the designer created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, releasing the form's own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
