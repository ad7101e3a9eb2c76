' Holds the state of a quick-sale retail form: business-entity and business-logic objects,
' DataTables, counters and flags kept as class-level fields, so every method of the class reads
' and writes the same instances for the life of the form. The constructor builds the designer
' controls, and Dispose releases the designer component container before handing off to the base
' XtraForm. Every field declared here gets a value from its initializer when the form is
' constructed, so none of them starts as Nothing.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.Win
Imports System.Drawing.Printing

Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.IO.Ports
Imports Reportes
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities.CategoriasSistemaBE
Imports TelviZo.BusinessLogic.Utilitarios

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    Dim BE_Tipo_Cambio As New Tipo_Cambio_BE 'Modificacion para mostrar tipo de cambio en venta rapida
    Dim BEVale As New ValesConsumo_BE
    Dim BEValePC As New ValesConsumo_BE
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Field initializers in this class run before InitializeComponent, so the entity objects and
    ''' tables already exist when the designer code builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, when disposing is
        ' True; on the finalizer path they may already have been collected, so only the base class
        ' runs.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whatever the value of disposing is, so the form's own handle and
        ' controls are released on both paths.
        MyBase.Dispose(disposing)
    End Sub

#End Region
    Dim BESucursal As New Sucursal_BE
    Dim BESucursalUbicacion As New Sucursal_BE.Sucursales_Ubicacion_BE
    ''' <summary>
    ''' Public with a default of 0, so a caller can set the promotional voucher percentage after
    ''' construction; it stays 0 until something assigns it.
    ''' </summary>
    Public Property vale_prom_porc As Decimal = 0
    Dim numero_vales As String = ""
    Dim vale_pc As String = ""
    Dim nroVales As Integer = 0
    Dim importe_vale As Decimal = 0
    Dim importe_vale_pc As Decimal = 0
    Dim porc_vale As Decimal = 0
    Dim porc_vale_pc As Decimal = 0

    'Tabla para los forma de pago vales
    Dim Tabla_FPV As New DataTable

    Dim stockInicial As Integer = 0
    Dim stockFinal As Boolean = True
    Dim nroPromocionesCruzadas As Integer = 0
    Dim importe_promocion As Decimal = 0

    ''' <summary>
    ''' Each DataTable starts empty with no columns, so a method must add columns before it can add
    ''' rows, and the same instance is reused for as long as the form lives.
    ''' </summary>
    Dim Tabla As New DataTable
    Dim TablaDetalleCombo As New DataTable
    Dim TablaComboProducto As New DataTable
    Dim TablaAgrupada As New DataTable
    Dim TablaUnitaria As New DataTable
    Dim TablaUnitariaCombo As New DataTable
    Dim TablaUnitariaSinPromocion As New DataTable
    Dim TablaTotal As New DataTable
    Dim TablaGlobal As New DataTable
    Dim TablaGlobalConvenio As New DataTable
    Dim Tb_PagoGiftCard As New DataTable

    Dim TB_UniMed As New DataTable

    Private TBDocumentos As New DataTable
    Private TBSeries As New DataTable
    Dim TBPuntos As New DataTable
    Dim TBValesAplicados As New DataTable

    '------------------------------
    'Tabla de descuentos categoria
    '------------------------------
    Dim TBDsctoCat As New DataTable
    Dim TBDsctoGlobal As New DataTable
    Dim tmpTBDsctoGlobal As New DataTable
    Dim TBDsctoGlobalCumpleanio As New DataTable
    Dim TBDscto2doProducto As New DataTable
    Dim TBDscto2doProductoLista As New DataTable
    Dim TablaUnitaria2doProducto As New DataTable
    Dim TablaUnitariaGrupo As New DataTable

    Dim BE As New DocumentoVenta_BE
    Dim BEListaPrecio As New Lista_Precio_BE
    Dim BESep As New Documento_Separacion_BE
    Dim BE_Kardex As New Kardex_BE
    Dim BE_Mov_CajaVenta As New Movimiento_Caja_Venta_BE
    Dim BE_Central As New Documento_Caja_Sede_Central_BE
    Dim BEGiftCard As New Gift_Card_Sede_Central_BE
    Dim BEDocumento As New Documento_BE
    Dim BECierreCaja As New Cierre_Caja_BE
    ''' <summary>
    ''' A list rather than a single entity, starting empty, so it can hold any number of cuota
    ''' entries, including none.
    ''' </summary>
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

    Dim BLDsctoPreferenciales As New DescuentosPreferenciales_BL
    Dim BEDstosPreferenciales As New DescuentosPreferenciales_BE
    Dim BEDstosPreferencialesMarca As New DescuentosPreferenciales_BE.MarcasBE
    Dim ID As Integer = 0
    Dim porc_descuento_editado As Decimal = -1
    Dim flag_onomastico As Boolean = False


    'Variable global para saber el estado de los descuentos
    Dim estadoDsctGlobal As Boolean = True
    ''' <summary>
    ''' Starts True, as does estadoDsctGlobal; as a private field it can change only through
    ''' assignments inside this class.
    ''' </summary>
    Dim estadoDsctGlobalConvenios As Boolean = True

    'Variable Global para saber si se permite modificar descuentos con valer de descuentos preferenciales
    Dim EstadoCantidadMaximaTicket As Boolean = True
    Dim EstadoCalcularPromocionMxN As Boolean = True
    Dim ModificarDescuento As Boolean = True
    Dim CodigoGlobal As Integer = 0


    'TICKET RECAUDACION
    Private BLTicketRecaudacion As New TicketRecaudacion_BL
    Private BETicketRecaudacion As New TicketRecaudacion_BE


    'Variable para saber la pregunta de descuento para onomastico
    Dim VALIDANDOCUMPLEANIOS As String = ""
    Dim IDTICKET_CS As Integer = 0

    Dim NRO_TRX_TORTEVEX As Integer = 0
    Dim NRO_CAJA_TORTEVEX As Integer = 0

    Dim EstadoDescuentoPreferencial As Boolean = True
    Dim ClienteFacturacion As New DataTable
    ''' <summary>
    ''' Public, unlike most of the state here, so code outside the form can read or set whether a
    ''' promotional voucher is applied and, on the next line, its coupon text, which starts as an
    ''' empty string.
    ''' </summary>
    Public Property vale_prom_aplicado As Boolean = False
    Public Property vale_prom_cupon As String = ""
    Dim mINI As New cIniArray

End Class
