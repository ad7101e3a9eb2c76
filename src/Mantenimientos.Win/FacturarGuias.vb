' A DevExpress XtraForm whose class-level fields hold its editors, grid columns and repository
' items, plus in-memory DataTables, Decimal accumulators and business objects as state for the
' form's code. The constructor calls InitializeComponent, and Dispose releases the components
' container before deferring to the base form. DataTables and object fields are created with each
' form instance, while controls and the remaining fields stay at their defaults until assigned.
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.Utilitarios
Imports System.Data.SqlClient
Imports DevExpress.XtraWizard
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports SPM.ConnectionDB
Imports Utilitarios.Reportes

Imports Reportes.Win.ReporteWin
Imports Reportes.Win.ReporteWin.ViewerMdiForm


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FacturarGuias
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a new control to one of these fields moves any Handles-clause
    ''' event handlers from the old instance to the new one, so these fields should be reassigned
    ''' rather than swapped by other means.
    ''' </summary>
    Friend WithEvents cbFormaPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents busCliente As UC_Buscador_Nuevo
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteDescuento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteNeto As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Repository items such as this lookup are editor templates that grid columns use for in-cell
    ''' editing, unlike cboEmpresas below, which is a standalone LookUpEdit placed on the form.
    ''' </summary>
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboEmpresas As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcPercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPorcPercepcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImportePercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblImportePercepcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboOferta As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkTitulo As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboTitulo As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' The grid control and its GridView work as a pair: the GridControl hosts the data, and
    ''' gvPrincipal defines the columns and row behaviour that the GridColumn fields below belong
    ''' to.
    ''' </summary>
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' chkOK and check are separate check-edit repository items, so each can carry its own settings
    ''' for the columns that use it.
    ''' </summary>
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtImporteInafecto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Each New DataTable is created when the form instance is constructed and starts with no
    ''' columns or rows, so code reading these tables must not assume a schema until it has been
    ''' filled.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    Dim TBMotivos As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim TB_Serie As New DataTable
    Dim TBFormaPago As New DataTable
    Dim TBSeries As New DataTable
    Dim TBDocumento As New DataTable
    Dim TBPercepciones As New DataTable
    Dim TBListaPrecios As New DataTable
    ''' <summary>
    ''' Class-level Decimal fields start at 0, so totals accumulated here must be reset explicitly
    ''' before they are recalculated, or the earlier sums carry over.
    ''' </summary>
    Dim total As Decimal
    Dim subtotal As Decimal
    Dim impuesto As Decimal
    Dim total_descuento As Decimal
    Dim descuento_global As Decimal
    Dim total_inafecto As Decimal
    Dim descuento_importe As Decimal
    Dim msg_error As String
    Dim IGV As Decimal
    Dim numero_actual As Decimal
    ''' <summary>
    ''' No New here: BECanalCliente is Nothing until assigned, so it needs a null check before any
    ''' member access.
    ''' </summary>
    Dim BECanalCliente As Persona_BE.ClienteCanalVenta
    Dim BL As New Pedidos_BL
    ''' <summary>
    ''' The explicit False matches the Boolean default and makes the starting state visible.
    ''' </summary>
    Dim init As Boolean = False
    Dim BE_Kardex As New Kardex_BE
    Dim BE As New Documento_Transaccion_BE
    Dim BE_Vou As New Voucher_BE
    Dim base_percepcion As Decimal

    ''' <summary>
    ''' Starts as an empty list; Add calls append, so calling Clear before refilling avoids keeping
    ''' duplicates from an earlier pass.
    ''' </summary>
    Dim BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)
    ''' <summary>
    ''' ID, idmovimiento and flag_agente_percepcion start at 0 and False, and nothing in this class
    ''' sets them.
    ''' </summary>
    Dim ID As Integer
    Dim flag_agente_percepcion As Boolean
    Dim idmovimiento As Integer

    ''' <summary>
    ''' Until InitializeComponent runs, every WithEvents control field is Nothing, so any added
    ''' setup code must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing True), and the
        ' check skips the call when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must always run, even when no components exist, so the form's own window
        ' and handles are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
