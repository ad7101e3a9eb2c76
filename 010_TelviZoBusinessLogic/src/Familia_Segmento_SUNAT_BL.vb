''' <summary>SUNAT product segments (familia_segmento_sunat), the top of SUNAT's product catalogue.</summary>
Public Class Familia_Segmento_SUNAT_BL

    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT idsegmento_sunat AS IDSEGMENTO_SUNAT, codigo_segmento AS CODIGO_SEGMENTO, codigo_segmento || ' ' || segmento_sunat AS SEGMENTO_SUNAT " &
                           "FROM familia_segmento_sunat WHERE codigo_estado = '01' ORDER BY codigo_segmento")
    End Function

End Class
