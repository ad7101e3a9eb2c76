''' <summary>
''' Holds one phase record plus nested types for its list of responsible parties and for phase
''' movements, all plain properties.
''' </summary>
Public Class Fases_BE

#Region "*** PROPIEDADES ***"

    Property IdFase As Integer

    Property Fase As String
    Property Flag_Desarrollo As String
    Property Flag_Produccion As String
    Property Codigo_Estado As String
    Property IdAuditoria As Integer
    Property secuencia As Integer
    Property orden As Integer
    Property Idfase_Anterior As Integer
    ''' <summary>
    ''' No initializer, so this stays Nothing until a caller assigns a list.
    ''' </summary>
    Property detalles As List(Of DetalleBE)


#End Region

#Region "*** ATRIBUTOS ***"
    ''' <summary>
    ''' Each item carries only an idresponsable, the same field name Fase_Responsable_BE uses.
    ''' </summary>
    Public Class DetalleBE

        Property idresponsable As Integer
    End Class

    ''' <summary>
    ''' Pairs a phase with its previous phase, a date and a note.
    ''' </summary>
    Public Class Fases_Movimientos

        Property idfase As Integer
        Property idfase_anterior As Integer
        Property fecha As Date
        Property obs As String

    End Class
#End Region

End Class
