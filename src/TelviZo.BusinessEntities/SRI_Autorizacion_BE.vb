''' <summary>
''' Holds one authorisation record: identity text, establishment and emission-point numbers, a
''' numeric range with a current number, an authorisation string, emission and expiry dates, and
''' template and branch ids. Every property passes its value straight through. The range bounds, the
''' current number and the two dates are never compared with one another here.
''' </summary>
Public Class SRI_Autorizacion_BE
    Private _Codigo_Documento As String
    Private _Tipo_Identidad As String
    Private _Numero_Identidad As String
    ''' <summary>
    ''' Establecimiento and Punto_Emision are Integers, so zero-padding is lost. The values 1 and 2
    ''' print as "001" and "002" only after formatting, for example 1.ToString("000").
    ''' </summary>
    Private _Establecimiento As Integer
    Private _Punto_Emision As Integer
    ''' <summary>
    ''' Nothing keeps Desde &lt;= Numero_Actual &lt;= Hasta. With Desde = 1 and Hasta = 500, a
    ''' Numero_Actual of 501 is stored unchanged, and a reader computing Hasta - Numero_Actual would
    ''' get -1.
    ''' </summary>
    Private _Desde As Integer
    Private _Hasta As Integer
    ''' <summary>
    ''' The value is held as a String, so every digit and any leading zeros are kept exactly as
    ''' assigned.
    ''' </summary>
    Private _Autorizacion As String
    Private _Numero_Actual As Integer
    ''' <summary>
    ''' Both dates start at Date.MinValue, so an unloaded instance's Fecha_Caducidad is earlier than
    ''' any real date. Any expiry test run on it before loading treats it as already past.
    ''' </summary>
    Private _Fecha_Emision As Date
    Private _Fecha_Caducidad As Date
    Private _IdAuditoria As Integer
    Private _Referencia As String
    Private _IdPlantilla As Integer
    Private _idSucursal As Integer

    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Public Property Tipo_Identidad() As String
        Get
            Return _Tipo_Identidad
        End Get
        Set(ByVal value As String)
            _Tipo_Identidad = value
        End Set
    End Property

    Public Property Numero_Identidad() As String
        Get
            Return _Numero_Identidad
        End Get
        Set(ByVal value As String)
            _Numero_Identidad = value
        End Set
    End Property

    Public Property Establecimiento() As Integer
        Get
            Return _Establecimiento
        End Get
        Set(ByVal value As Integer)
            _Establecimiento = value
        End Set
    End Property

    Public Property Punto_Emision() As Integer
        Get
            Return _Punto_Emision
        End Get
        Set(ByVal value As Integer)
            _Punto_Emision = value
        End Set
    End Property

    Public Property Desde() As Integer
        Get
            Return _Desde
        End Get
        Set(ByVal value As Integer)
            _Desde = value
        End Set
    End Property

    Public Property Hasta() As Integer
        Get
            Return _Hasta
        End Get
        Set(ByVal value As Integer)
            _Hasta = value
        End Set
    End Property

    Public Property Autorizacion() As String
        Get
            Return _Autorizacion
        End Get
        Set(ByVal value As String)
            _Autorizacion = value
        End Set
    End Property

    Public Property Numero_Actual() As Integer
        Get
            Return _Numero_Actual
        End Get
        Set(ByVal value As Integer)
            _Numero_Actual = value
        End Set
    End Property

    Public Property Fecha_Emision() As Date
        Get
            Return _Fecha_Emision
        End Get
        Set(ByVal value As Date)
            _Fecha_Emision = value
        End Set
    End Property

    Public Property Fecha_Caducidad() As Date
        Get
            Return _Fecha_Caducidad
        End Get
        Set(ByVal value As Date)
            _Fecha_Caducidad = value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property

    Public Property Referencia() As String
        Get
            Return _Referencia
        End Get
        Set(ByVal value As String)
            _Referencia = value
        End Set
    End Property

    Public Property IdPlantilla() As Integer
        Get
            Return _IdPlantilla
        End Get
        Set(ByVal value As Integer)
            _IdPlantilla = value
        End Set
    End Property

    Public Property IdSucursal() As Integer
        Get
            Return _idSucursal
        End Get
        Set(ByVal value As Integer)
            _idSucursal = value
        End Set
    End Property
End Class
