' Keeps the working state of a retail quick-sale form: business entity objects, DataTables for
' lines, promotions, discounts, payments and vouchers, plus counters and flags. Every field is
' created empty or with a default when the form is constructed, and because they are class-level,
' each method of the form reads and changes the same instances. The constructor builds the
' designer controls, and Dispose releases the designer's component container before the base form
' cleans up.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSplashScreen
Imports Reportes.Win
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades"

    Private mINI As New cIniArray

    Dim BE_Tipo_Cambio As New Tipo_Cambio_BE
    Dim BEVale As New ValesConsumo_BE
    Dim BEValePC As New ValesConsumo_BE
    Dim BESucursal As New Sucursal_BE
    Dim Tabla_FPV As New DataTable
    Private Tabla As New DataTable
    Dim TablaDetalleCombo As New DataTable
    Dim TablaComboProducto As New DataTable
    ''' <summary>
    ''' Several tables are declared on one line, and each starts with no columns or rows.
    ''' </summary>
    Dim TablaAgrupada As New DataTable, TablaUnitaria As New DataTable, TablaUnitariaCombo As New DataTable, TablaUnitariaSinPromocion As New DataTable, TablaTotal As New DataTable
    Dim TablaGlobal As New DataTable
    Dim TablaGlobalConvenio As New DataTable
    Dim Tb_PagoGiftCard As New DataTable
    Dim TB_UniMed As New DataTable
    Dim TBDocumentos As New DataTable
    Dim TBSeries As New DataTable
    Dim TBPuntos As New DataTable
    Dim TBValesAplicados As New DataTable
    Dim TBDsctoCat As New DataTable
    Dim TBDsctoGlobal As New DataTable
    Dim tmpTBDsctoGlobal As New DataTable
    Dim TBDsctoGlobalCumpleanio As New DataTable


    Dim BE As New DocumentoVenta_BE
    Dim BEListaPrecio As New Lista_Precio_BE
    Dim BESep As New Documento_Separacion_BE

    Dim BE_Kardex As New Kardex_BE
    Dim BE_Mov_CajaVenta As New Movimiento_Caja_Venta_BE
    Dim BE_Central As New Documento_Caja_Sede_Central_BE
    Dim BEGiftCard As New Gift_Card_Sede_Central_BE
    Dim BEDocumento As New Documento_BE
    Dim BECierreCaja As New Cierre_Caja_BE
    Dim BE_Mov_CajaVenta_Cuotas As New List(Of Movimiento_Caja_Venta_Cuotas_BE)
    Dim BEGiftPos As New Gift_Pos_BE
    Dim BEProd As New Producto_POS_BE
    Dim BEGen As New Generico_BE
    Dim BEMarca As New Marca_BE
    Dim BECategoria As New Familia_Categoria_BE
    Dim BELinea As New Familia_Linea_BE
    Dim BESubLinea As New Familia_SubLinea_BE
    Dim BEUniMed As New Unidad_Medida_BE
    Dim BETemporada As New Temporada_BE
    Dim BE_Mov_CuentaBanco As New Movimiento_Cuenta_Banco_BE

    Dim BLPuntos As New Puntos_BL
    ''' <summary>
    ''' Voucher numbers start as empty strings, and counts, amounts and percentages start at zero.
    ''' </summary>
    Dim numero_vales As String = "", vale_pc As String = "", nroVales As Integer = 0, importe_vale As Decimal = 0, importe_vale_pc As Decimal = 0, porc_vale As Decimal = 0, porc_vale_pc As Decimal = 0
    ''' <summary>
    ''' stockInicial is a count, while stockFinal is a Boolean that starts True.
    ''' </summary>
    Dim stockInicial As Integer = 0, stockFinal As Boolean = True
    Dim nroPromocionesCruzadas As Integer = 0, importe_promocion As Decimal = 0, ID As Integer = 0

    ''' <summary>
    ''' The field starts at -1 rather than 0, a value no percentage discount takes, so an edited 0%
    ''' can still be told apart from no edit.
    ''' </summary>
    Dim porc_descuento_editado As Decimal = -1

    Dim flag_onomastico As Boolean = False

    ''' <summary>
    ''' These three are public properties, so code outside the form can read or set the promotional
    ''' voucher state, while the Dim fields stay private.
    ''' </summary>
    Public Property vale_prom_porc As Decimal = 0
    Public Property vale_prom_aplicado As Boolean = False
    Public Property vale_prom_cupon As String = ""

    Dim BLDsctoPreferenciales As New DescuentosPreferenciales_BL
    Dim BEDstosPreferenciales As New DescuentosPreferenciales_BE

    Dim BEDstosPreferencialesMarca As New DescuentosPreferenciales_BE.MarcasBE

    Dim TablaUnitaria2doProducto As New DataTable

    Dim TBDscto2doProducto As New DataTable
    Dim TBDscto2doProductoLista As New DataTable

    ''' <summary>
    ''' These status flags all start True.
    ''' </summary>
    Dim estadoDsctGlobal As Boolean = True
    Dim estadoDsctGlobalConvenios As Boolean = True
    Dim EstadoCantidadMaximaTicket As Boolean = True
    Dim EstadoCalcularPromocionMxN As Boolean = True
    Dim ModificarDescuento As Boolean = True
    Dim CodigoGlobal As Integer = 0

    Dim BLTicketRecaudacion As New TicketRecaudacion_BL
    Dim BETicketRecaudacion As New TicketRecaudacion_BE

    Dim VALIDANDOCUMPLEANIOS As String = ""

    Dim IDTICKET_CS As Integer = 0
    Dim NRO_TRX_TORTEVEX As Integer = 0
    Dim NRO_CAJA_TORTEVEX As Integer = 0

    Dim EstadoDescuentoPreferencial As Boolean = True

    Dim ClienteFacturacion As New DataTable

    ''' <summary>
    ''' Idsucursal is a public field, not a property, and stays 0 until something assigns it.
    ''' </summary>
    Public Idsucursal As Integer = 0

#End Region

    ''' <summary>
    ''' The field initializers above run before this body, so every table and entity already exists
    ''' when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, not from the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
