''' <summary>
''' Holds a points record as plain get/set pairs over private fields, with no validation or
''' conversion. Each field has exactly one property that reads and writes it unchanged. idpersona
''' and idempresa are auto-properties with no backing field declared here.
''' </summary>
Public Class Puntos_BE
    ''' <summary>
    ''' The backing fields keep their language defaults until a setter runs: 0 for the Integers,
    ''' Nothing for the Strings and Date.MinValue for _fecnac.
    ''' </summary>
    Private _idpuntos As Integer
    Private _idtarjeta As Integer
    Private _dni As String
    Private _nombre As String
    Private _fecnac As Date
    Private _tipoAuxiliar As String
    Private _codigo_empresa As String
    Private _codigoAuxiliar As Integer
    Private _idauditoria As Integer
    Private _idtipotarjeta As Integer
    Private _codigo_estado As String
    ''' <summary>
    ''' These have no access modifier, so Visual Basic makes them Public, like the explicit
    ''' properties below.
    ''' </summary>
    Property idpersona As Integer
    Property idempresa As Integer
    ''' <summary>
    ''' Returns whatever string was last set, and passes Nothing and empty values through untouched.
    ''' </summary>
    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    Public Property CodigoAuxiliar() As Integer
        Get
            Return _codigoAuxiliar
        End Get
        Set(ByVal value As Integer)
            _codigoAuxiliar = value
        End Set
    End Property
    Public Property Codigo_empresa() As String
        Get
            Return _codigo_empresa
        End Get
        Set(ByVal value As String)
            _codigo_empresa = value
        End Set
    End Property
    ''' <summary>
    ''' Dni is held as a String, so no numeric parsing or format check happens here.
    ''' </summary>
    Public Property Dni() As String
        Get
            Return _dni
        End Get
        Set(ByVal value As String)
            _dni = value
        End Set
    End Property
    ''' <summary>
    ''' An unset Fecnac reads back as Date.MinValue rather than Nothing, because Date is a value
    ''' type.
    ''' </summary>
    Public Property Fecnac() As Date
        Get
            Return _fecnac
        End Get
        Set(ByVal value As Date)
            _fecnac = value
        End Set
    End Property
    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property
    Public Property Idpuntos() As Integer
        Get
            Return _idpuntos
        End Get
        Set(ByVal value As Integer)
            _idpuntos = value
        End Set
    End Property
    Public Property Idtarjeta() As Integer
        Get
            Return _idtarjeta
        End Get
        Set(ByVal value As Integer)
            _idtarjeta = value
        End Set
    End Property
    Public Property Idtipotarjeta() As Integer
        Get
            Return _idtipotarjeta
        End Get
        Set(ByVal value As Integer)
            _idtipotarjeta = value
        End Set
    End Property
    Public Property Nombre() As String
        Get
            Return _nombre
        End Get
        Set(ByVal value As String)
            _nombre = value
        End Set
    End Property
    Public Property TipoAuxiliar() As String
        Get
            Return _tipoAuxiliar
        End Get
        Set(ByVal value As String)
            _tipoAuxiliar = value
        End Set
    End Property
End Class
