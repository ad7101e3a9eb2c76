''' <summary>
''' Carries one cash movement tied to a sale: bank and account, date, gloss, currency, movement
''' type, exchange rate, amount, several string flags and transfer bank data, plus Grabar and Btn. A
''' Lista property of the same type lets one instance act as a container for sibling movements. Each
''' item may hold its own Lista, so the structure can nest to any depth. All members are plain
''' stored fields with no computation.
''' </summary>
Public Class Movimiento_Caja_Venta_BE
    ''' <summary>
    ''' Reads and writes _idtransaccion, which is declared further down; VB allows a backing field
    ''' to follow the property that uses it.
    ''' </summary>
    Public Property Idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(ByVal value As Integer)
            _idtransaccion = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by _iddistribucionas, which is declared near the end of the class.
    ''' </summary>
    Public Property Iddistribucionas() As Integer
        Get
            Return _iddistribucionas
        End Get
        Set(ByVal value As Integer)
            _iddistribucionas = value
        End Set
    End Property

    ''' <summary>
    ''' Integer sequence that is 0 when unset; the class does not assign or check it when items are
    ''' added to Lista.
    ''' </summary>
    Private _Secuencia_MovimientoCaja As Integer
    Public Property Secuencia_MovimientoCaja() As Integer
        Get
            Return _Secuencia_MovimientoCaja
        End Get
        Set(ByVal value As Integer)
            _Secuencia_MovimientoCaja = value
        End Set
    End Property

    Private _Codigo_Banco As String
    Public Property Codigo_Banco() As String
        Get
            Return _Codigo_Banco
        End Get
        Set(ByVal value As String)
            _Codigo_Banco = value
        End Set
    End Property

    Private _Cuenta_Banco As String
    Public Property Cuenta_Banco() As String
        Get
            Return _Cuenta_Banco
        End Get
        Set(ByVal value As String)
            _Cuenta_Banco = value
        End Set
    End Property

    Private _Fecha As Date
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Date)
            _Fecha = value
        End Set
    End Property

    Private _Glosa As String
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal value As String)
            _Glosa = value
        End Set
    End Property

    ''' <summary>
    ''' Currency code as text. Importe and Tipo_Cambio are both stored as given: with Importe 100
    ''' and Tipo_Cambio 3.5, the object still reports 100, and any conversion is the caller's job.
    ''' </summary>
    Private _Codigo_Moneda As String
    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(ByVal value As String)
            _Codigo_Moneda = value
        End Set
    End Property

    Private _Codigo_Tipo_MovimientoCaja As String
    Public Property Codigo_Tipo_MovimientoCaja() As String
        Get
            Return _Codigo_Tipo_MovimientoCaja
        End Get
        Set(ByVal value As String)
            _Codigo_Tipo_MovimientoCaja = value
        End Set
    End Property

    ''' <summary>
    ''' Same type as Kardex_POS_BE.Codigo_Movimiento_Caja. It is 0 when unset, and nothing here
    ''' checks that a matching movement exists.
    ''' </summary>
    Private _Codigo_Movimiento_Caja As Integer
    Public Property Codigo_Movimiento_Caja() As Integer
        Get
            Return _Codigo_Movimiento_Caja
        End Get
        Set(ByVal value As Integer)
            _Codigo_Movimiento_Caja = value
        End Set
    End Property

    Private _idtransaccion As Integer

    Private _Tipo_Cambio As Decimal
    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal value As Decimal)
            _Tipo_Cambio = value
        End Set
    End Property

    ''' <summary>
    ''' Indicador is a bare Integer with no fixed range; it is 0 when unset.
    ''' </summary>
    Private _Indicador As Integer
    Public Property Indicador() As Integer
        Get
            Return _Indicador
        End Get
        Set(ByVal value As Integer)
            _Indicador = value
        End Set
    End Property

    Private _Importe As Decimal
    Public Property Importe() As Decimal
        Get
            Return _Importe
        End Get
        Set(ByVal value As Decimal)
            _Importe = value
        End Set
    End Property

    ''' <summary>
    ''' Flag_Automatico and Flag_Transferencia_Banco are strings, so an unset flag is Nothing rather
    ''' than a false value.
    ''' </summary>
    Private _Flag_Automatico As String
    Public Property Flag_Automatico() As String
        Get
            Return _Flag_Automatico
        End Get
        Set(ByVal value As String)
            _Flag_Automatico = value
        End Set
    End Property

    Private _Codigo_Vale As Integer
    Public Property Codigo_Vale() As Integer
        Get
            Return _Codigo_Vale
        End Get
        Set(ByVal value As Integer)
            _Codigo_Vale = value
        End Set
    End Property

    Private _Codigo_Movimiento_Sep As Integer
    Public Property Codigo_Movimiento_Sep() As Integer
        Get
            Return _Codigo_Movimiento_Sep
        End Get
        Set(ByVal value As Integer)
            _Codigo_Movimiento_Sep = value
        End Set
    End Property

    Private _Flag_Transferencia_Banco As String
    Public Property Flag_Transferencia_Banco() As String
        Get
            Return _Flag_Transferencia_Banco
        End Get
        Set(ByVal value As String)
            _Flag_Transferencia_Banco = value
        End Set
    End Property

    ''' <summary>
    ''' The transfer bank and account are separate from Codigo_Banco and Cuenta_Banco. Setting
    ''' Flag_Transferencia_Banco does not fill or clear them.
    ''' </summary>
    Private _Transferencia_Codigo_Banco As String
    Public Property Transferencia_Codigo_Banco() As String
        Get
            Return _Transferencia_Codigo_Banco
        End Get
        Set(ByVal value As String)
            _Transferencia_Codigo_Banco = value
        End Set
    End Property

    Private _Transferencia_Cuenta_Banco As String
    Public Property Transferencia_Cuenta_Banco() As String
        Get
            Return _Transferencia_Cuenta_Banco
        End Get
        Set(ByVal value As String)
            _Transferencia_Cuenta_Banco = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean, so it starts False for every new instance.
    ''' </summary>
    Private _Grabar As Boolean
    Public Property Grabar() As Boolean
        Get
            Return _Grabar
        End Get
        Set(ByVal value As Boolean)
            _Grabar = value
        End Set
    End Property

    Private _Btn As Integer
    Public Property Btn() As Integer
        Get
            Return _Btn
        End Get
        Set(ByVal value As Integer)
            _Btn = value
        End Set
    End Property

    Private _iddistribucionas As Integer

    ''' <summary>
    ''' Starts as Nothing and holds other instances of this class. Each item keeps its own Lista,
    ''' which may also be Nothing, so code that walks it must test each level for Nothing.
    ''' </summary>
    Private _Lista As List(Of Movimiento_Caja_Venta_BE)
    Public Property Lista() As List(Of Movimiento_Caja_Venta_BE)
        Get
            Return _Lista
        End Get
        Set(ByVal value As List(Of Movimiento_Caja_Venta_BE))
            _Lista = value
        End Set
    End Property
End Class
