''' <summary>SUNAT product families (familia_familia_sunat) of a segment.</summary>
Public Class Familia_Familia_SUNAT_BL

    Public Shared Function Lista_CB(ByVal IdSegmento_SUNAT As Object) As DataTable
        ' Val turns a null or non-numeric segment id into 0, and @s = 0 lifts the segment filter;
        ' the label shown joins code and family name with one space.
        Return Datos.Tabla("SELECT idfamilia_sunat AS IdFamilia_SUNAT, codigo_familia AS Codigo_Familia, codigo_familia || ' ' || familia_sunat AS Familia_SUNAT " &
                           "FROM familia_familia_sunat WHERE codigo_estado = '01' AND (@s = 0 OR idsegmento_sunat = @s) ORDER BY codigo_familia", "@s", CInt(Val(If(IdSegmento_SUNAT, 0))))
    End Function

End Class
