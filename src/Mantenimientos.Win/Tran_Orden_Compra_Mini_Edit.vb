' Declares a DevExpress form: its constructor, its disposal, the grid columns, editors and buttons
' it exposes as WithEvents fields, and the private state it keeps while open. The state is an
' entity object, running decimal totals, four DataTables, ID and flag fields, and a reference back
' to a Tran_Orden_Compra form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports System
Imports System.Timers
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Orden_Compra_Mini_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent has to run before anything touches the control fields, because they stay
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, which means an explicit Dispose
        ' call rather than finalization. The Nothing check covers a form that never created a
        ' components container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own window resources are released even
        ' when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a control to one hooks up any Handles-clause
    ''' handlers for it. Assigning a new instance moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colCodigoCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgLocalExterior As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnAprobar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDistribucion As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadSolicitada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadProformada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboAlmacen As UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtTitulo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colFechaEntrega As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents chkInafecto As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents txtNroRef As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents txtCentroCosto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboFormaPago As UC_Buscador_Nuevo
    Friend WithEvents colCajas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblInafecto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSubTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblImpuesto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colInafecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlagInafecto As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    ''' <summary>
    ''' BE is created by its field initializer, so it is never Nothing once the constructor body
    ''' starts.
    ''' </summary>
    Private BE As Compra_Orden_BE = New Compra_Orden_BE
    ''' <summary>
    ''' Every one of these Decimal fields starts at 0. Decimal keeps base-10 values exact, so adding
    ''' 0.1 and 0.2 gives exactly 0.3.
    ''' </summary>
    Dim TotalPU, SubTotal, Impuesto, Descuento, Inafecto, Total, IGV As Decimal
    ''' <summary>
    ''' Each DataTable starts empty and with no columns rather than as Nothing, so code can read its
    ''' Rows before anything loads it.
    ''' </summary>
    Dim TB As DataTable = New DataTable
    Dim TB_Dist As DataTable = New DataTable
    Dim TB_UM As DataTable = New DataTable
    Dim TBPresentaciones As DataTable = New DataTable
    ''' <summary>
    ''' The Integer fields start at 0 and the Boolean fields at False until they are set.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim Numero_Orden As Integer
    Dim Editar As Boolean
    'Para hacer la validación de usuarios.

    Dim _seguridad As Boolean  'variable para saber si tiene o no seguridad

    Dim _Id_Registro As Integer

    ''' <summary>
    ''' This String starts as Nothing, unlike the value-type fields, so a comparison must allow for
    ''' that case.
    ''' </summary>
    Private _flag_comparativo As String

    ''' <summary>
    ''' Stays Nothing until some code assigns the Tran_Orden_Compra form.
    ''' </summary>
    Private _padre As Tran_Orden_Compra

    Private _Master As Boolean

End Class
