''' <summary>
''' Carries a RUC and Razon_Social pair as strings; each property reads and writes its backing field
''' directly, so Nothing or empty values pass unchanged.
''' </summary>
Public Class Agente_Percepcion_BE
    Private _RUC As String
    Private _Razon_Social As String

    Public Property RUC() As String
        Get
            Return _RUC
        End Get
        Set(ByVal value As String)
            _RUC = value
        End Set
    End Property

    Public Property Razon_Social() As String
        Get
            Return _Razon_Social
        End Get
        Set(ByVal value As String)
            _Razon_Social = value
        End Set
    End Property

End Class
