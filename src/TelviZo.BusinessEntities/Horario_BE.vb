''' <summary>
''' Stores one schedule as a code and name, plus a fixed group of three properties for each weekday:
''' an active Boolean, an entry time and an exit time. A second set of seven weekday groups, marked
''' with R, follows the first. The class has no logic.
''' </summary>
Public Class Horario_BE
    Public Property Codigo_Horario As Integer
    Public Property Horario As String

    ''' <summary>
    ''' Times are held as full DateTime values, so each one also carries a date part. Unset times
    ''' read as DateTime.MinValue.
    ''' </summary>
    Public Property LunAct As Boolean
    Public Property LunIng As DateTime
    Public Property LunSal As DateTime
    Public Property MarAct As Boolean
    Public Property MarIng As DateTime
    Public Property MarSal As DateTime
    Public Property MieAct As Boolean
    Public Property MieIng As DateTime
    Public Property MieSal As DateTime
    Public Property JueAct As Boolean
    Public Property JueIng As DateTime
    Public Property JueSal As DateTime
    Public Property VieAct As Boolean
    Public Property VieIng As DateTime
    Public Property VieSal As DateTime
    Public Property SabAct As Boolean
    Public Property SabIng As DateTime
    Public Property SabSal As DateTime
    Public Property DomAct As Boolean
    Public Property DomIng As DateTime
    Public Property DomSal As DateTime
    ''' <summary>
    ''' This property is spelled LunRact, unlike the RAct spelling used on the other days. Keep that
    ''' exact casing wherever the name is matched as text.
    ''' </summary>
    Public Property LunRact As Boolean
    Public Property LunRIng As DateTime
    Public Property LunRSal As DateTime
    Public Property MarRAct As Boolean
    Public Property MarRIng As DateTime
    Public Property MarRSal As DateTime
    Public Property MieRAct As Boolean
    Public Property MieRIng As DateTime
    Public Property MieRSal As DateTime
    Public Property JueRAct As Boolean
    Public Property JueRIng As DateTime
    Public Property JueRSal As DateTime
    Public Property VieRAct As Boolean
    Public Property VieRIng As DateTime
    Public Property VieRSal As DateTime
    Public Property SabRAct As Boolean
    Public Property SabRIng As DateTime
    Public Property SabRSal As DateTime
    Public Property DomRAct As Boolean
    Public Property DomRIng As DateTime
    Public Property DomRSal As DateTime
    Public Property IdAuditoria As Integer
    ''' <summary>
    ''' CodigoEstado is a String, not an enum, so any text is accepted.
    ''' </summary>
    Public Property CodigoEstado As String
End Class
