' Base entity holding a query-type code string that starts as "01" from its field initializer;
' BaseBE is an ordinary method and resets the code only when called.
Imports System.Data.SqlClient

Public Class BaseBe

    Private _tipoConsulta As String = "01"
    Public Property TipoConsulta() As String
        Get
            Return _tipoConsulta
        End Get
        Set(ByVal value As String)
            _tipoConsulta = value
        End Set
    End Property

    Sub BaseBE()
        _tipoConsulta = "01"
    End Sub
End Class
