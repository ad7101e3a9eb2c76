''' <summary>
''' Holds a program with its status and a Detalles list of DetalleBE rows, each with a course code,
''' name and abbreviation. The list is Nothing until assigned.
''' </summary>
Public Class Programa_BE
    Public Property Codigo_Programa As Integer
    Public Property Programa As String
    Public Property Codigo_Estado As String
    Public Property Detalles As List(Of DetalleBE)

    Public Class DetalleBE
        Public Property Codigo_Curso As Integer
        Public Property Curso As String
        Public Property Abreviado As String
    End Class

End Class
