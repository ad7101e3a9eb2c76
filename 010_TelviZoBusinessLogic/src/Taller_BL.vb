''' <summary>Workshops that make development orders: persons listed in taller.</summary>
Public Class Taller_BL

    ''' <summary>Active workshops (IDPERSONA, PERSONA).</summary>
    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT p.idpersona AS ""IDPERSONA"", p.persona AS ""PERSONA"" FROM taller t JOIN persona p ON p.idpersona = t.idpersona WHERE t.codigo_estado = '01' ORDER BY p.persona")
    End Function

End Class
