''' <summary>
''' Holds one record of code, name, short name, a validation flag, a status code, a second external
''' code and an audit id. All of these are pass-through properties with no checks.
''' </summary>
Public Class Tipo_Identidad_BE

    Private _Tipo_Identidad As String
    Private _Identidad As String
    Private _Abreviado As String
    ''' <summary>
    ''' This flag is a String like the flags in the other entities. The class performs no validation
    ''' itself and only carries the value.
    ''' </summary>
    Private _Flag_Validacion As String
    Private _Codigo_Estado As String
    Private _IdAuditoria As Integer
    ''' <summary>
    ''' Codigo_Sunat is held separately from Tipo_Identidad, and both are text, so "1" and "01"
    ''' count as different codes here.
    ''' </summary>
    Private _Codigo_Sunat As String

    Public Property Tipo_Identidad() As String
        Get
            Return _Tipo_Identidad
        End Get
        Set(ByVal value As String)
            _Tipo_Identidad = value
        End Set
    End Property

    Public Property Identidad() As String
        Get
            Return _Identidad
        End Get
        Set(ByVal value As String)
            _Identidad = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal value As String)
            _Abreviado = value
        End Set
    End Property

    Public Property Flag_Validacion() As String
        Get
            Return _Flag_Validacion
        End Get
        Set(ByVal value As String)
            _Flag_Validacion = value
        End Set
    End Property

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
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

    Public Property Codigo_Sunat() As String
        Get
            Return _Codigo_Sunat
        End Get
        Set(ByVal value As String)
            _Codigo_Sunat = value
        End Set
    End Property


End Class
