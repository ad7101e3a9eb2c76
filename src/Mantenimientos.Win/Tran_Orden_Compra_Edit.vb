' Declares part of a partial DevExpress XtraForm class: the editor, grid and bar controls it holds
' as Friend WithEvents fields, plus the form-level state its other members share. Field
' initializers run first and create empty DataTables, business-logic objects and default flags.
' The constructor then calls InitializeComponent.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.Win
Imports Utilitarios
Imports SPM.BE
Imports SPM.BL
Imports System.Drawing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Tran_Orden_Compra_Edit : Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets event handlers attach through Handles clauses; assigning a new
    ''' control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents lblImporteRetención As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A repository item is an editor template that grid cells use, not a control placed on the
    ''' form by itself.
    ''' </summary>
    Friend WithEvents cboPartidas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnCriterios As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdjuntar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbProyecto As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnOpciones As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnEtiquetas As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents rgFlagPreDistribuida As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnDistribucionTRF As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDocOrigen As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSinInterface As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSolicitante As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSolicitante As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pvp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDistribucionUnidades As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents cantidad_distribuida As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Five fields share the UC_Buscador_Nuevo type; each is a separate instance with its own
    ''' events.
    ''' </summary>
    Friend WithEvents busUsuario As UC_Buscador_Nuevo
    Friend WithEvents busUsuarios As UC_Buscador_Nuevo
    Friend WithEvents UC_Buscador_Nuevo1 As UC_Buscador_Nuevo
    Friend WithEvents cboAreaTrabajo As UC_Buscador_Nuevo
    Friend WithEvents CCostos As UC_Buscador_Nuevo
    Friend WithEvents chkComplementaria As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblTipoCosteoImportacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTipoembarque As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoEmbarque As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents rgCosteoImportacion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblPorcentaje As DevExpress.XtraEditors.LabelControl

#Region "DECLARACION"
    ''' <summary>
    ''' Initializers on these fields run when the form is constructed, before the constructor body
    ''' calls InitializeComponent.
    ''' </summary>
    Dim BE As New Compra_Orden_BE
    Dim TipoEmbarqueBL As New TipoEmbarque_BL
    ''' <summary>
    ''' These Decimal fields start at zero and stay zero until some code assigns them.
    ''' </summary>
    Dim TotalPU As Decimal
    Dim SubTotal As Decimal
    Dim Impuesto As Decimal
    Dim Descuento As Decimal
    Dim Inafecto As Decimal
    Dim Total As Decimal
    Dim IGV As Decimal
    ''' <summary>
    ''' Each DataTable starts with no columns and no rows, so code that reads one must first give it
    ''' columns or load data into it.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Dist As New DataTable
    Dim TB_DistTRF As New DataTable
    Dim TB_UM As New DataTable
    Dim TBMeses As New DataTable
    Dim TBPartidas As New DataTable
    Dim TBCentroCosto As New DataTable
    Dim TBCriterios As New DataTable
    Dim TB_ADJ As New DataTable
    Dim TBAvances As New DataTable
    Dim TB_1 As New DataTable
    Dim TB_2 As New DataTable
    Dim dtProv As DataTable = New DataTable
    Dim BLSysParametros As New SysParametros_BL
    Dim BLCriteriosExterior As New CriteriosExterior_BL
    Dim BE_ADJ As New Adjuntar_BE
    Dim IdAuditoria As Integer
    Dim Numero_Orden As Integer
    ''' <summary>
    ''' At class level, Dim and Private give the same access, so this field is no more restricted
    ''' than its neighbours.
    ''' </summary>
    Private porcentaje As Integer
    Dim _aprobador As Boolean
    Dim Editar As Boolean
    Dim codigo_almacen As String
    Dim centro_costo As String
    ''' <summary>
    ''' A Date field holds Date.MinValue until it is assigned.
    ''' </summary>
    Dim fecha_entrega As Date
    Dim filtro_busqueda As String
    'VARIABLES PARA ADQUISICIONES
    Dim base_retencion_igv As Decimal
    Dim tasa_retencion_igv As Decimal
#End Region
#Region "VARIABLES PARA EL USO EXTERNO"

    ''' <summary>
    ''' Instance is read once, when this form is constructed; the field does not follow later
    ''' changes to that shared member.
    ''' </summary>
    Dim _padre As Tran_Orden_Compra = Tran_Orden_Compra.Instance
    ''' <summary>
    ''' _dist and _centroCosto have no initializer, so they hold Nothing until assigned, unlike
    ''' _detalles, which starts as an empty table.
    ''' </summary>
    Dim _dist As DataTable
    Dim _seguridad As Boolean
    Dim _Id_Registro As Integer
    Dim _codigo_estado As String
    Dim _flag_comparativo As String
    Dim _detalles As New DataTable
    Dim _cuenta_contable As String
    Dim _centroCosto As DataTable
    Dim _compra_directa As Boolean
    ''' <summary>
    ''' Each form builds its own CompraDirecta object here, whatever the value of _compra_directa.
    ''' </summary>
    Dim _PadreCompraDirecta As New CompraDirecta
    Dim _Master As Boolean
    ''' <summary>
    ''' This flag starts as "N" and is the only string field here with an initial value.
    ''' </summary>
    Dim flag_enviado_torbetor As String = "N"

#End Region

    ''' <summary>
    ''' The only code in the constructor body is the call to InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
