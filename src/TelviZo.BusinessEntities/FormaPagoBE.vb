''' <summary>
''' Stores five values in private fields exposed through pass-through properties with no validation,
''' so whatever a caller assigns, including Nothing, is returned as given.
''' </summary>
Public Class FormaPagoBE
    Private _codigo_forpag As String
    Private _forma_pago As String
    ''' <summary>
    ''' Integer with no range check, so a negative count is stored as given and an unassigned
    ''' instance reads 0.
    ''' </summary>
    Private _nro_dias As Integer

    Private _codigo_estado As String
    Private _idauditoria As Integer

    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal Value As String)
            _codigo_estado = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string pass-through; Nothing and an empty string are both accepted and returned
    ''' exactly as stored.
    ''' </summary>
    Public Property codigo_forpag() As String
        Get
            Return _codigo_forpag
        End Get
        Set(ByVal Value As String)
            _codigo_forpag = Value
        End Set
    End Property

    Public Property forma_pago() As String
        Get
            Return _forma_pago
        End Get
        Set(ByVal Value As String)
            _forma_pago = Value
        End Set
    End Property

    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal Value As Integer)
            _idauditoria = Value
        End Set
    End Property

    Public Property Nro_dias() As Integer
        Get
            Return _nro_dias
        End Get
        Set(ByVal Value As Integer)
            _nro_dias = Value
        End Set
    End Property

End Class
