''' <summary>
''' Print template record. Codigo_Estado and Flag_Predeterminado are Strings, so an unset value is
''' Nothing. Nothing here limits how many templates share one IdTipo.
''' </summary>
Public Class Plantilla_BE
    ''' <summary>
    ''' IdPlantilla and IdTipo both default to 0, so a fresh record carries IdTipo 0 until a caller
    ''' assigns one.
    ''' </summary>
    Private _IdPlantilla As Integer
    Private _IdTipo As Integer
    Private _Plantilla As String
    ''' <summary>
    ''' Archivo is kept as plain text. The class neither opens it nor checks that any file by that
    ''' name exists.
    ''' </summary>
    Private _Archivo As String
    Private _Codigo_Estado As String
    Private _IdAuditoria As Integer
    ''' <summary>
    ''' Setting Flag_Predeterminado on one instance changes no other instance, so marking a new
    ''' template does not unmark the previous one for the same IdTipo. A caller that needs one
    ''' default per type must clear the others itself.
    ''' </summary>
    Private _Flag_Predeterminado As String

    Public Property IdPlantilla() As Integer
        Get
            Return _IdPlantilla
        End Get
        Set(ByVal value As Integer)
            _IdPlantilla = value
        End Set
    End Property

    Public Property IdTipo() As Integer
        Get
            Return _IdTipo
        End Get
        Set(ByVal value As Integer)
            _IdTipo = value
        End Set
    End Property

    Public Property Plantilla() As String
        Get
            Return _Plantilla
        End Get
        Set(ByVal value As String)
            _Plantilla = value
        End Set
    End Property

    Public Property Archivo() As String
        Get
            Return _Archivo
        End Get
        Set(ByVal value As String)
            _Archivo = value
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

    Public Property Flag_Predeterminado() As String
        Get
            Return _Flag_Predeterminado
        End Get
        Set(ByVal value As String)
            _Flag_Predeterminado = value
        End Set
    End Property
End Class
