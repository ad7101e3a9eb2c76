''' <summary>
''' Holds one carrier record: name, identity document, contact details, vehicle and plate, driver
''' and licence, registration data, a state code and a multiple flag. Every value except
''' Codigo_transportista is a String, and the properties store text exactly as given, with no
''' trimming, format check or required field.
''' </summary>
Public Class Transportista_BE

    Private _codigo_transportista As Int32
    Private _transportista As String
    Private _placa As String
    Private _vehiculo As String
    ''' <summary>
    ''' Tipo_identidad is not checked against Numero_identidad, so nothing here enforces a length or
    ''' format for a given identity type.
    ''' </summary>
    Private _tipo_identidad As String
    ''' <summary>
    ''' Numero_identidad is text rather than a number, so an identity number such as 0012 keeps its
    ''' leading zeros.
    ''' </summary>
    Private _numero_identidad As String
    ''' <summary>
    ''' Flag_multiple accepts any string, so which values are meaningful is decided by the code that
    ''' sets and reads it.
    ''' </summary>
    Private _flag_multiple As String
    Private _telefono As String
    Private _direccion As String
    Private _codigo_estado As String
    ''' <summary>
    ''' Numero_licencia and Conductor sit on the carrier record itself, so one instance carries a
    ''' single Conductor value alongside the carrier data.
    ''' </summary>
    Private _numero_licencia As String
    Private _conductor As String
    ''' <summary>
    ''' Inscripcion and Constancia_inscripcion are two separate strings, and no link between them is
    ''' enforced.
    ''' </summary>
    Private _inscripcion As String
    Private _constancia_inscripcion As String

    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    Public Property Codigo_transportista() As Int32
        Get
            Return _codigo_transportista
        End Get
        Set(ByVal value As Int32)
            _codigo_transportista = value
        End Set
    End Property
    Public Property Conductor() As String
        Get
            Return _conductor
        End Get
        Set(ByVal value As String)
            _conductor = value
        End Set
    End Property
    Public Property Constancia_inscripcion() As String
        Get
            Return _constancia_inscripcion
        End Get
        Set(ByVal value As String)
            _constancia_inscripcion = value
        End Set
    End Property
    Public Property Direccion() As String
        Get
            Return _direccion
        End Get
        Set(ByVal value As String)
            _direccion = value
        End Set
    End Property
    Public Property Flag_multiple() As String
        Get
            Return _flag_multiple
        End Get
        Set(ByVal value As String)
            _flag_multiple = value
        End Set
    End Property
    Public Property Inscripcion() As String
        Get
            Return _inscripcion
        End Get
        Set(ByVal value As String)
            _inscripcion = value
        End Set
    End Property
    Public Property Numero_identidad() As String
        Get
            Return _numero_identidad
        End Get
        Set(ByVal value As String)
            _numero_identidad = value
        End Set
    End Property
    Public Property Numero_licencia() As String
        Get
            Return _numero_licencia
        End Get
        Set(ByVal value As String)
            _numero_licencia = value
        End Set
    End Property
    Public Property Placa() As String
        Get
            Return _placa
        End Get
        Set(ByVal value As String)
            _placa = value
        End Set
    End Property
    Public Property Telefono() As String
        Get
            Return _telefono
        End Get
        Set(ByVal value As String)
            _telefono = value
        End Set
    End Property
    Public Property Tipo_identidad() As String
        Get
            Return _tipo_identidad
        End Get
        Set(ByVal value As String)
            _tipo_identidad = value
        End Set
    End Property
    Public Property Transportista() As String
        Get
            Return _transportista
        End Get
        Set(ByVal value As String)
            _transportista = value
        End Set
    End Property
    Public Property Vehiculo() As String
        Get
            Return _vehiculo
        End Get
        Set(ByVal value As String)
            _vehiculo = value
        End Set
    End Property
End Class
