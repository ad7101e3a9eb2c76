''' <summary>Workshops that make development orders: the suppliers (persona_tipo 2), from whom a production order also takes its workshop
''' (GastosFabricacion's supplier finder); no screen keeps another list of them (the supplier screens save Flag_Taller N).</summary>
Public Class Taller_BL

    ''' <summary>Active workshops (IDPERSONA, PERSONA).</summary>
    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT p.idpersona AS ""IDPERSONA"", p.persona AS ""PERSONA"" FROM persona p WHERE p.codigo_estado = '01' " &
                           "AND p.idpersona IN (SELECT t.idpersona FROM persona_tipo t WHERE t.tipo = 2) ORDER BY p.persona")
    End Function

End Class
