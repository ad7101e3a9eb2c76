''' <summary>
''' Plain holder of one Integer and two Strings behind public properties with no checks. The
''' Interfaces property reads and writes the field _interface, so this property's name differs from
''' its field's.
''' </summary>
Public Class Interfaces_BE

    Private _idInterfaces As Integer
    Private _interface As String
    Private _abreviado As String


    Public Property IdInterfaces() As Integer
        Get
            Return Me._idInterfaces
        End Get
        Set(ByVal value As Integer)
            Me._idInterfaces = value
        End Set
    End Property


    Public Property Interfaces() As String
        Get
            Return Me._interface
        End Get
        Set(ByVal value As String)
            Me._interface = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return Me._abreviado
        End Get
        Set(ByVal value As String)
            Me._abreviado = value
        End Set
    End Property

End Class
