''' <summary>SUNAT product segments (familia_segmento_sunat), the top of SUNAT's product catalogue.</summary>
Public Class Familia_Segmento_SUNAT_BL

    ''' <summary>
    ''' Only active segments are returned. The uppercase aliases and the display text (code, space,
    ''' name) are what bound controls read.
    ''' </summary>
    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT idsegmento_sunat AS IDSEGMENTO_SUNAT, codigo_segmento AS CODIGO_SEGMENTO, codigo_segmento || ' ' || segmento_sunat AS SEGMENTO_SUNAT " &
                           "FROM familia_segmento_sunat WHERE codigo_estado = '01' ORDER BY codigo_segmento")
    End Function

    ''' <summary>The whole SUNAT catalogue for Man_Familia_SUNAT: segments (nivel 1), families (2) and classes (3), each row
    ''' with its segment and family.</summary>
    Public Shared Function Listar_Todos() As DataTable
        ' All three levels are returned whatever their codigo_estado. The LEFT JOINs keep families
        ' and classes whose parent row is missing, with null parent columns. The sort is on codigo
        ' alone, not on nivel, so where a parent falls relative to its children depends only on
        ' the codes.
        Return Datos.Tabla("SELECT * FROM (" &
            "SELECT 1 AS nivel, s.idsegmento_sunat, s.codigo_segmento, s.segmento_sunat, 0 AS idfamilia_sunat, '' AS codigo_familia, '' AS familia_sunat, 0 AS idclase_sunat, " &
            "s.codigo_segmento AS codigo, s.segmento_sunat AS descripcion, s.codigo_estado FROM familia_segmento_sunat s UNION ALL " &
            "SELECT 2, s.idsegmento_sunat, s.codigo_segmento, s.segmento_sunat, f.idfamilia_sunat, f.codigo_familia, f.familia_sunat, 0, f.codigo_familia, f.familia_sunat, f.codigo_estado " &
            "FROM familia_familia_sunat f LEFT JOIN familia_segmento_sunat s ON s.idsegmento_sunat = f.idsegmento_sunat UNION ALL " &
            "SELECT 3, s.idsegmento_sunat, s.codigo_segmento, s.segmento_sunat, f.idfamilia_sunat, f.codigo_familia, f.familia_sunat, c.idclase_sunat, c.codigo_clase, c.clase_sunat, c.codigo_estado " &
            "FROM familia_clase_sunat c LEFT JOIN familia_familia_sunat f ON f.idfamilia_sunat = c.idfamilia_sunat LEFT JOIN familia_segmento_sunat s ON s.idsegmento_sunat = f.idsegmento_sunat" &
            ") a ORDER BY a.codigo")
    End Function

End Class
