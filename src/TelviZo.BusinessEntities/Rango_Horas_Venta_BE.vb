''' <summary>
''' Pairs an integer range number with its start time, kept as an unparsed string; no end time or
''' validation is stored here.
''' </summary>
Public Class Rango_Horas_Venta_BE
    Private _Rango As Integer
    Public Property Rango() As Integer
        Get
            Return _Rango
        End Get
        Set(ByVal value As Integer)
            _Rango = value
        End Set
    End Property
    Private _Desde As String
    Public Property Desde() As String
        Get
            Return _Desde
        End Get
        Set(ByVal value As String)
            _Desde = value
        End Set
    End Property
End Class
