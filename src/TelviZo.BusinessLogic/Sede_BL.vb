''' <summary>Work sites of the staff (table sede).</summary>
Public Class Sede_BL

    ''' <summary>Sites (IDSEDE, SEDE, idsucursal); Filtro is given SQL.</summary>
    Public Shared Function Listar_Trabajador_Sede(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT idsede AS IDSEDE, sede AS SEDE, idsucursal FROM sede WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY sede")
    End Function

End Class
