''' <summary>Inventory parameters (parametro_inventarios, one row).</summary>
Public Class ParametroInventarios_BL

    Public Shared Function Obtener() As ParametroInventarios_BE
        ' Only audit_costo_valorcoeficiente is read. A new empty entity is returned when the table
        ' has no row.
        Return If(Datos.Obtener(Of ParametroInventarios_BE)("SELECT audit_costo_valorcoeficiente FROM parametro_inventarios"), New ParametroInventarios_BE)
    End Function

End Class
