''' <summary>
''' Carries three strings, ValueMember, DisplayMember and NombreFormulario. Each is exposed through
''' a property that reads and writes its own private backing field, with no validation or
''' conversion. Each value stays Nothing until it is assigned.
''' </summary>
Public Class Busqueda_Nuevo_BE
    Public Property ValueMember() As String
        Get
            Return _ValueMember
        End Get
        Set(ByVal value As String)
            _ValueMember = value
        End Set
    End Property
    Private _ValueMember As String

    Public Property DisplayMember() As String
        Get
            Return _DisplayMember
        End Get
        Set(ByVal value As String)
            _DisplayMember = value
        End Set
    End Property
    Private _DisplayMember As String

    Public Property NombreFormulario() As String
        Get
            Return _NombreFormulario
        End Get
        Set(ByVal value As String)
            _NombreFormulario = value
        End Set
    End Property
    Private _NombreFormulario As String
End Class
