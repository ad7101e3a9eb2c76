''' <summary>
''' Holds an id, a name string and a status code, each stored through a plain backing field with no
''' checks. The id defaults to 0 and the strings to Nothing.
''' </summary>
Public Class Talleres_BE

    Private _idtaller As Int32

    ''' <summary>
    ''' This property has no access modifier, so it is Public by default, like Taller.
    ''' </summary>
    Property Idtaller() As Int32
        Get
            Return _idtaller
        End Get
        Set(ByVal value As Int32)
            _idtaller = value
        End Set
    End Property

    Private _taller As String

    Property Taller() As String
        Get
            Return _taller
        End Get
        Set(ByVal value As String)
            _taller = value
        End Set
    End Property


    Private _codigo_estado As String

    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property

End Class
