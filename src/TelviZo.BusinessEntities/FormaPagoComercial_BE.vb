''' <summary>
''' Holds the data of one payment method as a plain property bag. Some properties keep explicit
''' private backing fields and the rest are auto-implemented, but none adds validation, conversion
''' or side effects, so each getter returns exactly what was last set. The flag properties are
''' independent String values, so any consistency between them must be kept by whoever fills the
''' object.
''' </summary>
Public Class FormaPagoComercial_BE

    Public Property Flag_Solicita_AP As String
    Public Property Codigo_estado As String

    Public Property Codigo_Forma_PagoVenta() As String
        Get
            Return Me._Codigo_Forma_PagoVenta
        End Get
        Set(ByVal value As String)
            Me._Codigo_Forma_PagoVenta = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field read and written only through Codigo_Forma_PagoVenta; it stays Nothing until
    ''' that property is set.
    ''' </summary>
    Private _Codigo_Forma_PagoVenta As String

    Public Property Forma_PagoVenta() As String
        Get
            Return Me._Forma_PagoVenta
        End Get
        Set(ByVal value As String)
            Me._Forma_PagoVenta = value
        End Set
    End Property

    Private _Forma_PagoVenta As String

    Public Property Abreviado() As String
        Get
            Return Me._Abreviado
        End Get
        Set(ByVal value As String)
            Me._Abreviado = value
        End Set
    End Property
    Private _Abreviado As String

    Public Property Flag_Efectivo() As String
        Get
            Return Me._Flag_Efectivo
        End Get
        Set(ByVal value As String)
            Me._Flag_Efectivo = value
        End Set
    End Property
    Private _Flag_Efectivo As String

    Public Property Flag_Credito() As String
        Get
            Return Me._Flag_Credito
        End Get
        Set(ByVal value As String)
            Me._Flag_Credito = value
        End Set
    End Property
    Private _Flag_Credito As String


    ''' <summary>
    ''' Arrays are reference types, so the setter stores the caller's array itself, and later
    ''' changes to its bytes also show up through this property.
    ''' </summary>
    Public Property Imagen As Byte()

    Public Property Tecla_Atajo As String
    Public Property Flag_NotaCredito As String
    Public Property Flag_Canje As String
    Public Property Flag_PagoCredito As String
    Public Property Flag_Vale As String
    Public Property Codigo_DocSunat As String
    Public Property Flag_Cheque As String
    Public Property Flag_Gift_Card As String
    Public Property Flag_Tarjeta_Debito As String
    Public Property Flag_Tarjeta_Credito As String
    Public Property Cheque_Dias As Integer
    Public Property Flag_Venta_Personal As String
    Public Property IdAuditoria As Integer
End Class
