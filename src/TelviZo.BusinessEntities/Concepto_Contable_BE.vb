''' <summary>
''' Holds a concept with its year and a Detalles list of DetalleBE rows keyed by concept and year.
''' The list is Nothing until assigned.
''' </summary>
Public Class Concepto_Contable_BE

    Public Property Codigo_Concepto As Integer
    Public Property Descripcion As String
    Public Property Codigo_Estado As String
    Public Property Anio As Int32

    Public Property Detalles As List(Of DetalleBE)

    Public Class DetalleBE

        Property Codigo_Concepto As Integer
        Property Anio As Int32
        Property Cuenta As String

    End Class

End Class
