''' <summary>Warehouses of the points of sale (almacen.flag_pos), by their code: the warehouse id as text, as the point of sale's settings (parametro_punto_venta) and its guides (guia_almacen) hold it.</summary>
Public Class Almacen_POS_BL

    ''' <summary>codigo_almacen, almacen; Todos adds a first row TODOS, Externos lists every warehouse, not only the POS ones.</summary>
    Public Shared Function Lista_CB(ByVal Todos As Object, ByVal Externos As Object, ByVal Inactivos As Object) As DataTable
        Dim dt = Datos.Tabla("SELECT CAST(a.idalmacen AS varchar(20)) AS codigo_almacen, a.idalmacen, a.almacen, a.abreviado FROM almacen a " &
                             "WHERE (@x = 1 OR a.flag_pos = 'S') AND (@i = 1 OR a.codigo_estado = '01') ORDER BY a.almacen",
                             "@x", If(CBool(If(Externos, False)), 1, 0), "@i", If(CBool(If(Inactivos, False)), 1, 0))
        If CBool(If(Todos, False)) Then
            Dim r = dt.NewRow()
            r("codigo_almacen") = "" : r("almacen") = "TODOS"
            dt.Rows.InsertAt(r, 0)
        End If
        Return dt
    End Function

End Class
