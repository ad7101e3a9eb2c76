''' <summary>Where the branches are: each branch (SUCURSAL) with its zone (ZONA, sucursales_ubicacion.idzona in localizacion) and the zone's group (GRUPO, its parent).</summary>
Public Class Localizacion_BL

    Public Shared Function Listar_Localizacion() As DataTable
        Return Datos.Tabla("SELECT g.localizacion AS GRUPO, z.localizacion AS ZONA, s.sucursal AS SUCURSAL, s.idsucursal AS IDSUCURSAL, z.idlocalizacion AS IDZONA " &
                           "FROM m_sucursales s LEFT JOIN sucursales_ubicacion u ON u.idsucursal = s.idsucursal LEFT JOIN localizacion z ON z.idlocalizacion = u.idzona " &
                           "LEFT JOIN localizacion g ON g.idlocalizacion = z.idlocalizacion_padre WHERE s.codigo_estado = '01' ORDER BY g.localizacion, z.localizacion, s.sucursal")
    End Function

End Class
