''' <summary>Operating parameters of the help desk (table parametro_operaciones, one row).</summary>
Public Class Parametro_Operaciones_BL

    Public Shared Function Obtener() As Parametro_Operaciones_BE
        ' Rows are read in idparametro order. A new empty entity is returned when the table is
        ' empty.
        Return If(Datos.Obtener(Of Parametro_Operaciones_BE)("SELECT idparametro, flag_cant_max_inc_dia, cant_max_incidentes_dia FROM parametro_operaciones ORDER BY idparametro"),
                  New Parametro_Operaciones_BE)
    End Function

    Public Shared Function Actualiza(ByVal BE As Parametro_Operaciones_BE) As Boolean
        ' The row is chosen by IdParametro, so BE should come from Obtener. Returns False when no
        ' row has that id.
        Return Datos.Ejecutar("UPDATE parametro_operaciones SET flag_cant_max_inc_dia = @Flag_Cant_Max_Inc_Dia, cant_max_incidentes_dia = @Cant_Max_Incidentes_Dia " &
                              "WHERE idparametro = @IdParametro", Datos.DeBE(BE)) > 0
    End Function

End Class
