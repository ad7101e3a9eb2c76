''' <summary>
''' Stores the settings of one card type as a passive data carrier. Each property reads or writes
''' only its own private field through Me, so setting one value never changes another, and nothing
''' is checked or computed.
''' </summary>
Public Class TarjetaTipo_BE
    Private _idtipotarjeta As Integer
    Private _nombre As String
    ''' <summary>
    ''' An Integer, so only whole amounts fit. A Decimal amount must be converted first, and CInt
    ''' rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14.
    ''' </summary>
    Private _importe As Integer
    ''' <summary>
    ''' Unlike the amount, the percentage is Decimal and keeps its fraction. No range is applied, so
    ''' values below 0 or above 100 are stored as given.
    ''' </summary>
    Private _porc_descuento As Decimal
    Private _idpuntos As Integer
    Private _codigo_estado As String
    Private _idauditoria As Integer
    Private _color As Integer
    Private _flag_dscto_primera_compra As String

    Public Property Codigo_estado() As String
        Get
            Return Me._codigo_estado
        End Get
        Set(ByVal value As String)
            Me._codigo_estado = value
        End Set
    End Property
    Public Property Color() As Integer
        Get
            Return Me._color
        End Get
        Set(ByVal value As Integer)
            Me._color = value
        End Set
    End Property
    Public Property Flag_dscto_primera_compra() As String
        Get
            Return Me._flag_dscto_primera_compra
        End Get
        Set(ByVal value As String)
            Me._flag_dscto_primera_compra = value
        End Set
    End Property
    Public Property Idauditoria() As Integer
        Get
            Return Me._idauditoria
        End Get
        Set(ByVal value As Integer)
            Me._idauditoria = value
        End Set
    End Property
    Public Property Idpuntos() As Integer
        Get
            Return Me._idpuntos
        End Get
        Set(ByVal value As Integer)
            Me._idpuntos = value
        End Set
    End Property
    Public Property Idtipotarjeta() As Integer
        Get
            Return Me._idtipotarjeta
        End Get
        Set(ByVal value As Integer)
            Me._idtipotarjeta = value
        End Set
    End Property
    Public Property Importe() As Integer
        Get
            Return Me._importe
        End Get
        Set(ByVal value As Integer)
            Me._importe = value
        End Set
    End Property
    Public Property Nombre() As String
        Get
            Return Me._nombre
        End Get
        Set(ByVal value As String)
            Me._nombre = value
        End Set
    End Property
    Public Property Porc_descuento() As Decimal
        Get
            Return Me._porc_descuento
        End Get
        Set(ByVal value As Decimal)
            Me._porc_descuento = value
        End Set
    End Property
End Class
