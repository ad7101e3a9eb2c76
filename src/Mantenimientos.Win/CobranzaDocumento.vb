' Holds the state of a payment-collection form as a partial class, with no logic beyond storage.
' Private fields keep per-form amounts, flags, codes and tables. Public properties let callers
' read and set totals, payment table, exchange rate and mode flags. A FormaPagoComercial_BL
' instance is created with each form, and the constructor initializes the components.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class CobranzaDocumento
    ''' <summary>
    ''' Declared without a type, so it is an Object; any value fits and member calls on it bind at
    ''' run time.
    ''' </summary>
    Dim BE
    ''' <summary>
    ''' Created empty with no columns, so whatever fills it must also supply its schema.
    ''' </summary>
    Dim TBTarjetas As New DataTable
    ''' <summary>
    ''' Each form instance gets its own business-logic object, created by the field initializer
    ''' before the constructor body runs.
    ''' </summary>
    Dim BL As New TelviZo.BusinessLogic.FormaPagoComercial_BL
    Private Flag_Origen_NC As String
    Private Origen_NC As String
    Private Flag_DocManual_NC As String
    Private Documento_NC As String
    Private Gift_Card As String
    Private Codigo_Forma_PagoVenta As String
    Private Forma_PagoVenta As String
    Private Forma_PagoVenta_Abreviado As String
    ''' <summary>
    ''' Decimal fields default to zero, so an amount never assigned reads as 0 rather than as
    ''' missing.
    ''' </summary>
    Private DPago As Decimal
    Private DCambio As Decimal
    Private SRecibir As Decimal
    Private DRecibir As Decimal
    Private P_NC As Decimal
    Private P_Gift As Decimal
    Private P_TC As Decimal
    Private P_Cheque As Decimal
    Private P_Personal As Decimal
    Private P_Vale As Decimal
    Private Saldo_NC As Decimal
    Private Numero_Serie As Integer
    Private Numero_Documento As Integer
    Private Codigo_Movimiento_Caja_Ref As Integer
    Private Codigo_Transaccion_Ref As Integer
    Private Tarjeta_Cuotas As Integer
    ''' <summary>
    ''' Holds Date's default value until something assigns it.
    ''' </summary>
    Private Fecha_NC As Date

    ''' <summary>
    ''' Public field with no initializer: it stays Nothing until a caller assigns it, so readers
    ''' must expect Nothing.
    ''' </summary>
    Public TBMonedas As DataTable

    ''' <summary>
    ''' Field initializers above have already run when InitializeComponent is called here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Atributos/Propiedades"

    ''' <summary>
    ''' Every property in this region passes straight through to its backing field, with no
    ''' validation or change notification, so negative or zero values are stored as given.
    ''' </summary>
    Private _id As Integer
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Private _Codigo_Auxiliar As Integer
    Public Property Codigo_Auxiliar() As Integer
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(ByVal value As Integer)
            _Codigo_Auxiliar = value
        End Set
    End Property

    Private _Personal_Codigo As Integer
    Public Property Personal_Codigo() As Integer
        Get
            Return _Personal_Codigo
        End Get
        Set(ByVal value As Integer)
            _Personal_Codigo = value
        End Set
    End Property

    Private _S_Total As Decimal
    Public Property S_Total() As Decimal
        Get
            Return _S_Total
        End Get
        Set(ByVal value As Decimal)
            _S_Total = value
        End Set
    End Property

    Private _D_Total As Decimal
    Public Property D_Total() As Decimal
        Get
            Return _D_Total
        End Get
        Set(ByVal value As Decimal)
            _D_Total = value
        End Set
    End Property

    Private _P_Efectivo As Decimal
    Public Property P_Efectivo() As Decimal
        Get
            Return _P_Efectivo
        End Get
        Set(ByVal value As Decimal)
            _P_Efectivo = value
        End Set
    End Property

    Private _SPago As Decimal
    Public Property SPago() As Decimal
        Get
            Return _SPago
        End Get
        Set(ByVal value As Decimal)
            _SPago = value
        End Set
    End Property

    Private _SCambio As Decimal
    Public Property SCambio() As Decimal
        Get
            Return _SCambio
        End Get
        Set(ByVal value As Decimal)
            _SCambio = value
        End Set
    End Property

    Private _Tabla_FPV As DataTable
    ''' <summary>
    ''' Getter and setter pass the same DataTable reference, so edits made through either side are
    ''' visible to the other. It is Nothing until set.
    ''' </summary>
    Public Property Tabla_FPV() As DataTable

        Get
            Return _Tabla_FPV
        End Get
        Set(ByVal value As DataTable)
            _Tabla_FPV = value
        End Set
    End Property

    Private _Cambiar_FPV As Boolean
    Public Property Cambiar_FPV() As Boolean
        Get
            Return _Cambiar_FPV
        End Get
        Set(ByVal value As Boolean)
            _Cambiar_FPV = value
        End Set
    End Property


    Private _Flag_Venta_Rapida As Boolean
    Public Property Flag_Venta_Rapida() As Boolean
        Get
            Return _Flag_Venta_Rapida
        End Get
        Set(ByVal value As Boolean)
            _Flag_Venta_Rapida = value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 0 and accepts 0, so anything dividing by it must check first.
    ''' </summary>
    Private _Tipo_Cambio As Decimal
    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal value As Decimal)
            _Tipo_Cambio = value
        End Set
    End Property

    Private _Flag_Separacion As Boolean
    Public Property Flag_Separacion() As Boolean
        Get
            Return _Flag_Separacion
        End Get
        Set(ByVal value As Boolean)
            _Flag_Separacion = value
        End Set
    End Property

    Private _preImpreso As Boolean
    ''' <summary>
    ''' The property name differs from its backing field _preImpreso, so look for both names when
    ''' tracing uses.
    ''' </summary>
    Public Property ImpresionPreImpreso() As Boolean
        Get
            Return _preImpreso
        End Get
        Set(ByVal value As Boolean)
            _preImpreso = value
        End Set
    End Property


#End Region
End Class
