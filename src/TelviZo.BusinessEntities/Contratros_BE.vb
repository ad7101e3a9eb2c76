''' <summary>
''' Holds one contract row as three plain properties over private fields with no validation:
''' Idcontrato starts at zero, and Contrato and Documento stay Nothing until set.
''' </summary>
Public Class Contratros_BE
    Private _idcontrato As Integer
    Private _contrato As String
    Private _documento As String
    Public Property Contrato() As String
        Get
            Return _contrato
        End Get
        Set(value As String)
            _contrato = value
        End Set
    End Property

    Public Property Documento() As String
        Get
            Return _documento
        End Get
        Set(value As String)
            _documento = value
        End Set
    End Property

    Public Property Idcontrato() As Integer
        Get
            Return _idcontrato
        End Get
        Set(value As Integer)
            _idcontrato = value
        End Set
    End Property
End Class
