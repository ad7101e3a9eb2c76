''' <summary>
''' Carries a budget header (project, currency, version, state, starting year and month, and
''' duration in months) and its monthly detail rows, and holds no logic.
''' </summary>
Public Class Presupuesto_BE

    Public Property Codigo_Presupuesto As Int32
    Public Property Codigo_Proyecto As Int32
    Public Property Codigo_Moneda As String
    Public Property Version As Int32
    Public Property Codigo_Estado As String

    Public Property Anio_Inicio As Int32
    Public Property Mes_Inicio As Int32
    Public Property Mes_Duracion As Int32

    ''' <summary>
    ''' This list is not initialized, so it is Nothing until assigned.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

    ''' <summary>
    ''' Each row carries its own Version, Anio and Mes, and this class does not tie them to the
    ''' header's values.
    ''' </summary>
    Public Class DetalleBE
        Public Property Version As Int32
        Public Property Anio As Int32
        Public Property Mes As Int32
        Public Property Partida As String
        Public Property Importe As Decimal
    End Class


End Class
