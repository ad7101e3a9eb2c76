Namespace Entidad

    ''' <summary>Reports whose layout (plantilla, by idtipo) a screen loads by its own name; each is the ePlantilla number of that report.</summary>
    Public Enum Reporte As Integer
        ''' <summary>Consumption by item (AnalisisPartidas, menu "Consumo por Partidas").</summary>
        AnalisisPartidas = ePlantilla.Consumo_por_Partidas
    End Enum

End Namespace
