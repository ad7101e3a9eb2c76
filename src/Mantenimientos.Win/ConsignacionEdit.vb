' Declares the designer half of a DevExpress editing form: its grid columns, editors, lookup and
' search controls, and toolbar buttons, plus the form-level state that the rest of the class works
' with. The constructor calls InitializeComponent, and Dispose releases the designer's component
' container before the base form's own cleanup. The entity objects, running totals, DataTables and
' id fields below live as long as the form and are shared by every method of the class.
Imports TelviZo.BusinessEntities.Documento_Transaccion_BE
Imports TelviZo.BusinessLogic.Transaccion_BL
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Persona_BE
Imports TelviZo.BusinessEntities
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsignacionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only disposed on an explicit Dispose call, not from the finalizer path,
        ' and only when it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; each field stays Nothing until
    ''' InitializeComponent assigns it, so no handler should use them earlier.
    ''' </summary>
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chIncluyeIGV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbIGV As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbProyecto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busProyecto As UC_Buscador_Nuevo
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busDocRef As UC_Buscador_Nuevo
    Friend WithEvents chIgvDiferido As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCajas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVendedor As UC_Buscador_Nuevo
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAgregarVarios As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescuentoGlobal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnGeneraGuias As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents busAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' Each form instance gets its own Kardex_BE and Voucher_BE, created as the form is
    ''' constructed.
    ''' </summary>
    Dim BE_Kardex As New Kardex_BE
    Dim BE_Vou As New Voucher_BE
    ''' <summary>
    ''' Starts as an empty list, not Nothing, so it can be added to without a null check.
    ''' </summary>
    Dim BEmovimiento As New List(Of MovimientoBE)
    ''' <summary>
    ''' All six Decimal totals start at zero.
    ''' </summary>
    Dim TotalPU As Decimal, SubTotal As Decimal, Impuesto As Decimal, Descuento As Decimal, Inafecto As Decimal, Total As Decimal
    ''' <summary>
    ''' These tables start empty, with no columns, until they are filled.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Serie As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TBFormaPago As New DataTable

    ''' <summary>
    ''' The Integer ids start at zero until assigned.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim IdKardex As Integer
    Dim IdVoucher As Integer
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Dim agregarVarios As Boolean = False
    Dim BESucursal As New Sucursal_BE
    Dim bl As New Canal_BL
    Dim BECanal As New Canal_BE

    ''' <summary>
    ''' The String fields among these start as Nothing, and the Integer fields as zero.
    ''' </summary>
    Private _Id_Registro As Integer
    Private _idvendedor As Integer
    Private _idordenDistribucion As Integer
    Private _codigo_documento As String
    Private _flag_consignacion As String

    ''' <summary>
    ''' Stays Nothing until assigned, unlike the entity fields above that are created with New.
    ''' </summary>
    Private BECanalCliente As ClienteCanalVenta

    ''' <summary>
    ''' The controls only exist once InitializeComponent has run here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
