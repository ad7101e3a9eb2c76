''' <summary>
''' Keeps an integer identifier and two strings in private fields behind pass-through properties, so
''' an unassigned instance reports identifier 0 and Nothing for both strings, and no value is
''' trimmed or validated.
''' </summary>
Public Class LugarEntrega_BE
    Private _idLugarEntrega As Integer
    Private _ciudad As String
    Private _direccion As String

    Public Property Ciudad() As String
        Get
            Return _ciudad
        End Get
        Set(ByVal Value As String)
            _ciudad = Value
        End Set
    End Property

    Public Property Direccion() As String
        Get
            Return _direccion
        End Get
        Set(ByVal Value As String)
            _direccion = Value
        End Set
    End Property

    Public Property IdLugarEntrega() As Integer
        Get
            Return _idLugarEntrega
        End Get
        Set(ByVal Value As Integer)
            _idLugarEntrega = Value
        End Set
    End Property
End Class
