''' <summary>SUNAT product classes (familia_clase_sunat) of a SUNAT family.</summary>
Public Class Familia_Clase_SUNAT_BL

    Public Shared Function Lista_CB(ByVal IdFamilia_SUNAT As Object) As DataTable
        ' Val turns a null or non-numeric family id into 0, and @f = 0 lifts the family filter, so
        ' every active class is then listed, ordered by code.
        Return Datos.Tabla("SELECT idclase_sunat AS IdClase_SUNAT, codigo_clase AS Codigo_Clase, codigo_clase || ' ' || clase_sunat AS Clase_SUNAT " &
                           "FROM familia_clase_sunat WHERE codigo_estado = '01' AND (@f = 0 OR idfamilia_sunat = @f) ORDER BY codigo_clase", "@f", CInt(Val(If(IdFamilia_SUNAT, 0))))
    End Function

End Class
