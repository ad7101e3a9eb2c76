''' <summary>Banks and cash (caja_banco).</summary>
Public Class Caja_Banco_BL

    ''' <summary>Active banks (codigo_banco, descripcion, abreviado) meeting the given SQL filter.</summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT codigo_banco, descripcion, abreviado FROM caja_banco WHERE codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY codigo_banco")
    End Function

End Class
