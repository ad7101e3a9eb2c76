' Declares a DevExpress form whose per-instance state is a set of Kardex_BE, Compra_Orden_BE and
' Requerimiento_Kardex_BE entities, lookup DataTables, flags and ids, with a constructor that
' builds the designer controls.
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ParteEditMovInternos

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every entity and DataTable below is created once per form instance, so these fields start
    ''' non-null but empty.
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
    ''' One As clause types all three names, so each is an Integer starting at zero.
    ''' </summary>
    Dim IdAuditoria, IdAuditoria_Orden, IdAuditoria_Requerimiento As Integer
    Dim Numero_Documento As Integer
    Dim Posicion As Integer
    Dim Documento_Referencia, Msje_Error As String
    Dim Editar As Boolean
    Dim Recalcular_Kardex_Inicio As Boolean
    Dim agregarVarios As Boolean
    Dim flagMovInverso As Boolean
    Dim Recalcular_Kardex As Boolean
    Dim _botonOC As Boolean
    Dim _cabecera As Kardex_BE = New Kardex_BE
    ''' <summary>
    ''' Both names share the Boolean type and start as False.
    ''' </summary>
    Dim requiere_costo, requiere_costo_kardex As Boolean
    Dim TipoMovimientoInverso As Integer
    Dim BLimpresora As New Impresoras_BL
    ''' <summary>
    ''' Declared As Object, so the compiler checks only Object's members even though it starts as a
    ''' Voucher_BE instance.
    ''' </summary>
    Dim BEVou As Object = New Voucher_BE

    Private _IdRegistro, total_items As Integer
    Private _flag_consignacion As String
    Private _Codigo_Documento As String
    Private _IdOrden As Integer
    Private _IdRequerimiento As Integer
    Private _Flag_Recepcion As Boolean
    Private _idOrdenDistribucion As Integer
    Private _devolucionEnvases As Boolean
    Private _flagCambioCodigo As Boolean
    Private _idmodulo As Integer

    ''' <summary>
    ''' Public auto-properties let callers set these values, which stay zero or Nothing until set.
    ''' </summary>
    Public Property IDOT As Integer
    Public Property Padre As Object

    Public Property idalmacen As Integer
    Public Property origenForm As Integer
    Public Property idreposicion As Integer
    Public Property TBDetReposicion As DataTable

    ''' <summary>
    ''' InitializeComponent runs first, so the designer-built controls exist before any later code
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
