''' <summary>
''' Carries one cash currency exchange: bank and account, the two currency codes, the rate, the
''' amount on each side, and a code, text and date. Every property is a plain get and set over its
''' own private field, with no validation and no calculation between members.
''' </summary>
Public Class Cambio_Dinero_Caja_BE
    Private _Codigo_Banco As String
    Public Property Codigo_Banco() As String
        Get
            Return _Codigo_Banco
        End Get
        Set(ByVal Value As String)
            _Codigo_Banco = Value
        End Set
    End Property
    Private _Cuenta_Banco As String
    Public Property Cuenta_Banco() As String
        Get
            Return _Cuenta_Banco
        End Get
        Set(ByVal Value As String)
            _Cuenta_Banco = Value
        End Set
    End Property
    Private _Codigo_Cambio As Integer
    Public Property Codigo_Cambio() As Integer
        Get
            Return _Codigo_Cambio
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Cambio = Value
        End Set
    End Property
    Private _Glosa As String
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal Value As String)
            _Glosa = Value
        End Set
    End Property
    ''' <summary>
    ''' Non-nullable Date, so it reads as Date.MinValue until assigned.
    ''' </summary>
    Private _Fecha As Date
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal Value As Date)
            _Fecha = Value
        End Set
    End Property
    Private _Moneda_Origen As String
    Public Property Moneda_Origen() As String
        Get
            Return _Moneda_Origen
        End Get
        Set(ByVal Value As String)
            _Moneda_Origen = Value
        End Set
    End Property
    ''' <summary>
    ''' Moneda_Origen and Moneda_Cambio are free-text codes. Nothing here checks that they differ,
    ''' or that either one is set.
    ''' </summary>
    Private _Moneda_Cambio As String
    Public Property Moneda_Cambio() As String
        Get
            Return _Moneda_Cambio
        End Get
        Set(ByVal Value As String)
            _Moneda_Cambio = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored independently of Importe_Origen and Importe_Cambio. No member multiplies or divides
    ''' to fill either amount, so the three values agree only if the caller sets them consistently.
    ''' </summary>
    Private _Tipo_Cambio As Decimal
    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal Value As Decimal)
            _Tipo_Cambio = Value
        End Set
    End Property
    Private _Importe_Origen As Decimal
    Public Property Importe_Origen() As Decimal
        Get
            Return _Importe_Origen
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Origen = Value
        End Set
    End Property
    Private _Importe_Cambio As Decimal
    Public Property Importe_Cambio() As Decimal
        Get
            Return _Importe_Cambio
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Cambio = Value
        End Set
    End Property
End Class
