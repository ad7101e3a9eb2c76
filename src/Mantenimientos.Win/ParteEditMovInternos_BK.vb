' Declares the controls and per-instance state of a DevExpress XtraForm, and supplies its
' constructor and disposal. The controls are lookup editors, date and text editors, grid columns
' with in-grid repository editors, toolbar buttons, two BackgroundWorkers and an alert control.
' The state is entity objects, DataTables, flags and integer identifiers that the class's other
' members read and change. Field initializers run before the constructor body, so every entity
' object and DataTable exists before InitializeComponent builds the controls.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils.Menu

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data

Imports DevExpress.XtraEditors

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls

Imports DevExpress.XtraTreeList
Imports DevExpress.XtraVerticalGrid

#Region "REPORTES"
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports Reportes.Win
#End Region


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so any method with a Handles clause for it is attached
    ''' when a control object is assigned to the field. Friend makes the control reachable from
    ''' anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents cboSeries As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImprimirDirecto As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items such as this one, txtLote and cbFrentes are editors that a grid column uses
    ''' for its cells. The top-level cbAlmacen, cbMovimiento and cboSeries are separate LookUpEdit
    ''' controls placed on the form.
    ''' </summary>
    Friend WithEvents txtGlosaDetalle As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colStockCajas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStoclBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnRecalcular As DevExpress.XtraBars.BarLargeButtonItem
    ''' <summary>
    ''' With two workers, two background jobs can run at once off the UI thread. Each raises its own
    ''' completion event.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A marquee progress bar shows a looping, indeterminate animation rather than a percentage.
    ''' </summary>
    Friend WithEvents RepositoryItemMarqueeProgressBar4 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents colCodigoDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbMovimiento As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colTotalDolares As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnVerKardex As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colFrente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbFrentes As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtLote As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents deFechaTraslado As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFechaTraslado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFolio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFolio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents btnImprimirTicket As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblAlmacenDestino As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAlmacenDestino As DevExpress.XtraEditors.LookUpEdit

#Region "DECLARACION DE VARIABLES"
    ''' <summary>
    ''' BE, _cabecera and BEMovInverso are three separate Kardex_BE objects, so a change made
    ''' through one field does not show through the others.
    ''' </summary>
    Dim BE As New Kardex_BE
    Dim BE_OC As New Compra_Orden_BE
    Dim BE_Req As New Requerimiento_Kardex_BE
    Dim BEMovInverso As New Kardex_BE 'para obtener datos del movimiento inverso

    ''' <summary>
    ''' Until it is assigned, this value is 0.
    ''' </summary>
    Dim IGV As Decimal
    Dim cantidad_old As Decimal 'PARA GUARDAR LA CANTIDAD ANTERIOR CUANDO SE  MODIFICA

    ''' <summary>
    ''' Each table starts with no columns or rows. It only holds data once the form's code fills or
    ''' binds it.
    ''' </summary>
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
    ''' These integers start at 0 until they are assigned.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim IdAuditoria_Orden As Integer
    Dim IdAuditoria_Requerimiento As Integer
    Dim Numero_Documento As Integer
    Dim Posicion As Integer

    Private _cabecera As New Kardex_BE
    ''' <summary>
    ''' Both flags start as False.
    ''' </summary>
    Dim requiere_costo As Boolean = False
    Dim requiere_costo_kardex As Boolean = False

    ''' <summary>
    ''' These strings start as Nothing, not as empty strings.
    ''' </summary>
    Dim Documento_Referencia As String
    Dim Msje_Error As String

    ''' <summary>
    ''' Booleans without an initializer start as False.
    ''' </summary>
    Dim Editar As Boolean
    Dim Recalcular_Kardex_Inicio As Boolean
    Dim agregarVarios As Boolean
    Dim flagMovInverso As Boolean

    Dim TipoMovimientoInverso As Integer

    Dim Recalcular_Kardex As Boolean
    Dim _botonOC As Boolean


    ''' <summary>
    ''' Each instance of the form creates its own Impresoras_BL object.
    ''' </summary>
    Dim BLimpresora As New Impresoras_BL
    Dim BEVou = New Voucher_BE

    Dim _IdRegistro As Integer
    Dim total_items As Integer


#End Region

#Region "PROPIEDADES"
    'PROPIEDAD HEREDADA AL HIJO
    Dim _flag_consignacion As String


    'PROPIEDAD HEREDADA AL PADRE
    'PROPIEDAD PARA HEREDAR EL CODIGO DE DOCUMENTO AL FORM PADRE
    Dim _Codigo_Documento As String

    ''' <summary>
    ''' These fields start at 0 or False for each new instance of the form.
    ''' </summary>
    Dim _IdOrden As Integer
    Dim _IdRequerimiento As Integer

    Dim _Flag_Recepcion As Boolean

    Dim _idOrdenDistribucion As Integer

    Dim _devolucionEnvases As Boolean

    Dim _flagCambioCodigo As Boolean

    Dim _idmodulo As Integer

#End Region

    ''' <summary>
    ''' InitializeComponent must run first because it creates the controls that every WithEvents
    ''' field refers to. Touching a control before this call would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit Dispose, not when called from a
        ' finalizer, and only if it was created. AndAlso skips the null check when disposing is
        ' False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's own cleanup runs in every case, whether or not the container was
        ' disposed.
        MyBase.Dispose(disposing)
    End Sub

End Class
