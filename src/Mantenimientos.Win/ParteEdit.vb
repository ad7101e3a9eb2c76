' Partial, designer-generated half of a DevExpress editing form. It declares the form's controls,
' the entity objects and DataTables the form works with, and flags and identifiers that the rest
' of the class shares as form-level state. The constructor builds the controls, and Dispose
' releases the designer's component container before handing off to the base form.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents declarations let any method with a Handles clause on these fields be rewired
    ''' automatically each time a field is reassigned.
    ''' </summary>
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtLote As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents deFechaTraslado As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFechaTraslado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFolio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFolio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMoneda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTipoCambio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridSplitContainer1 As GridSplitContainer
    Friend WithEvents btnImprimirTicket As BarButtonItem

    ''' <summary>
    ''' These are created with New at construction, so they are not Nothing on first use unless
    ''' later reassigned.
    ''' </summary>
    Dim BE As New Kardex_BE
    Dim BE_OC As New Compra_Orden_BE
    Dim BE_Req As New Requerimiento_Kardex_BE
    Dim BEMovInverso As New Kardex_BE
    Dim IGV As Decimal
    Dim cantidad_old As Decimal
    Dim TB As New DataTable
    Dim TB_Req As New DataTable
    Dim TB_OC As New DataTable
    Dim TB_UM As New DataTable
    Dim TB_Partida As New DataTable
    Dim TBDocumento As New DataTable
    Dim TBSeries As New DataTable
    Dim TBFrentes As New DataTable
    Dim TBConFigMov As New DataTable
    Dim TBCategoriasAlmacen As New DataTable
    Dim TBPresentaciones As New DataTable
    ''' <summary>
    ''' With no initializers, these integers start at 0, the strings at Nothing and the booleans at
    ''' False.
    ''' </summary>
    Dim IdAuditoria, IdAuditoria_Orden, IdAuditoria_Requerimiento, Numero_Documento, Posicion As Integer
    Dim Documento_Referencia, Msje_Error As String
    Dim Editar, Recalcular_Kardex_Inicio, agregarVarios, flagMovInverso As Boolean
    Dim Recalcular_Kardex As Boolean
    Public Property IDOT As Integer
    Private _botonOC As Boolean
    Dim _cabecera As New Kardex_BE
    ''' <summary>
    ''' The explicit False matches the Boolean default and changes nothing.
    ''' </summary>
    Dim requiere_costo As Boolean = False
    Dim requiere_costo_kardex As Boolean = False
    Dim TipoMovimientoInverso As Integer
    Dim BLimpresora As New Impresoras_BL
    ''' <summary>
    ''' Without an As clause, a class-level field is typed Object because type inference covers only
    ''' locals. Member calls on it are therefore resolved at run time.
    ''' </summary>
    Dim BEVou = New Voucher_BE


    Dim BLAlmacenSaldos As New AlmacenSaldos_Asincrono_BL


    Private _IdRegistro As Integer
    Private total_items As Integer
    Private _flag_consignacion As String
    Private _Codigo_Documento As String
    Private _IdOrden, _IdRequerimiento As Integer
    Private _Flag_Recepcion As Boolean
    Private _idOrdenDistribucion As Integer
    Private _devolucionEnvases As Boolean
    Private _flagCambioCodigo As Boolean
    Private _idmodulo As Integer

    ''' <summary>
    ''' Typed Object, so a caller of any type can be assigned here, and using it needs a cast or
    ''' late binding.
    ''' </summary>
    Public Property Padre As Object
    Public Property idalmacen As Integer
    Public Property origenForm As Integer

    Public Property idreposicion As Integer
    Public Property TBDetReposicion As DataTable

    ''' <summary>
    ''' InitializeComponent must run first; until it does, every WithEvents control field is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not from finalization, and the
        ' base call always runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
