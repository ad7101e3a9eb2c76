''' <summary>
''' Holds one holiday entry as month and day integers with a name, status code and audit id. There
''' is no year field, so the entry carries no information about which year it falls in.
''' </summary>
Public Class Feriado_BE
    ''' <summary>
    ''' Mes and Dia are not range-checked, so values such as 13 and 31, or 2 and 30, are stored as
    ''' given. Both are 0 on a new instance.
    ''' </summary>
    Private _Mes As Integer
    Private _Dia As Integer
    Private _Feriado As String
    Private _Codigo_Estado As String
    Private _IdAuditoria As Integer

    Public Property Mes() As Integer
        Get
            Return _Mes
        End Get
        Set(ByVal value As Integer)
            _Mes = value
        End Set
    End Property

    Public Property Dia() As Integer
        Get
            Return _Dia
        End Get
        Set(ByVal value As Integer)
            _Dia = value
        End Set
    End Property

    Public Property Feriado() As String
        Get
            Return _Feriado
        End Get
        Set(ByVal value As String)
            _Feriado = value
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
End Class
