''' <summary>
''' Carries one enrollment's header fields (program, course, admission, site, location, class-size
''' limits, audit id and state) plus a list of detail rows, and holds no logic.
''' </summary>
Public Class Matricula_Curso_BE

    Public Property Codigo_Matricula As Int32
    Public Property Codigo_Programa As Int32
    Public Property Codigo_Curso As Int32
    Public Property Codigo_Admision As Int32
    Public Property Codigo_Sede As Int32
    Public Property Codigo_Ubicacion As Int32
    Public Property Flag_Recuperable As Boolean
    Public Property Min_Alumnos As Int32
    Public Property Max_Alumnos As Int32
    Public Property IdAuditoria As Int32
    Public Property Codigo_Estado As String

    ''' <summary>
    ''' This list is not initialized, so it stays Nothing until a caller assigns one.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

    ''' <summary>
    ''' Because it is nested here, it is a different type from Presupuesto_BE.DetalleBE despite the
    ''' same name.
    ''' </summary>
    Public Class DetalleBE
        Public Property Clases_Mes As Int32
        Public Property Importe_Total As Decimal
    End Class

End Class
