''' <summary>
''' Holds one status record (code, name, short name, colour id and audit id) as pass-through
''' properties with no checks or defaults beyond Nothing and 0.
''' </summary>
Public Class Estado_BE

    Private _Codigo_Estado As String
    Private _Estado As String
    Private _Abreviado As String
    Private _Id_Color As Integer
    Private _IdAuditoria As Integer

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property

    Public Property Estado() As String
        Get
            Return _Estado
        End Get
        Set(ByVal value As String)
            _Estado = value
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

    ''' <summary>
    ''' Only the number is kept. It reads 0 until assigned, and this class never resolves it to an
    ''' actual colour.
    ''' </summary>
    Public Property Id_Color() As Integer
        Get
            Return _Id_Color
        End Get
        Set(ByVal value As Integer)
            _Id_Color = value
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
End Class
