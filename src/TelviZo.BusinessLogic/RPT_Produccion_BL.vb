''' <summary>Data of the development order reports (header, recipe, sizes and colours) and of the collection report.</summary>
Public Class RPT_Produccion_BL

    ''' <summary>
    ''' Puts a single query result into a new DataSet as its only table, for reports that take a
    ''' data set; a DataTable can belong to only one DataSet, so Tables.Add throws if the table is
    ''' already in another set.
    ''' </summary>
    Private Shared Function Conjunto(ByVal dt As DataTable) As DataSet
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Return ds
    End Function

    ''' <summary>The order with its collection, brand, workshop, auditor, pattern maker and photo.</summary>
    Public Shared Function Listar_Orden_Desarrollo_1(ByVal IdOD As Integer) As DataSet
        ' Every join is a LEFT JOIN, so an order with no collection, brand, auditor, pattern
        ' maker, person or photo still comes back as a row with nulls in those columns; the person
        ' joined on o.idpersona is named taller.
        Return Conjunto(Datos.Tabla("SELECT o.*, c.coleccion, m.marca, au.auditor, pt.patronista, p.persona AS taller, f.image FROM orden_desarrollo o " &
            "LEFT JOIN coleccion c ON c.idcoleccion = o.idcoleccion LEFT JOIN marca m ON m.codigo_marca = o.codigo_marca LEFT JOIN auditor au ON au.codigo_auditor = o.idauditor " &
            "LEFT JOIN patronista pt ON pt.codigo_patronista = o.codigo_patronista LEFT JOIN persona p ON p.idpersona = o.idpersona " &
            "LEFT JOIN foto_produccion f ON f.idfoto = o.idfoto WHERE o.idod = @id", "@id", IdOD))
    End Function

    ''' <summary>
    ''' The recipe rows from OrdenDesarrollo_BL.Listar_Todos_receta are passed on unchanged; only
    ''' the data set wrapping happens here.
    ''' </summary>
    Public Shared Function Listar_Orden_Desarrollo_2(ByVal IdOD As Integer) As DataSet
        Return Conjunto(OrdenDesarrollo_BL.Listar_Todos_receta(IdOD))
    End Function

    ''' <summary>Quantities by size and colour (group 3's orden_desarrollo_talla_color).</summary>
    Public Shared Function Listar_Orden_Desarrollo_3(ByVal IdOD As Integer) As DataSet
        ' caracteristica_item is joined twice, once for the size name and once for the colour
        ' name; ordering by colour and then size keeps each colour's sizes together.
        Return Conjunto(Datos.Tabla("SELECT tc.idod, tc.idtalla, t.item AS talla, tc.idcolor, c.item AS color, tc.cantidad FROM orden_desarrollo_talla_color tc " &
            "LEFT JOIN caracteristica_item t ON t.iditem = tc.idtalla LEFT JOIN caracteristica_item c ON c.iditem = tc.idcolor WHERE tc.idod = @id ORDER BY tc.idcolor, tc.idtalla", "@id", IdOD))
    End Function

    ''' <summary>The orders of the collection with their photo and recipe cost.</summary>
    Public Shared Function Reporte_Colecciones_OD(ByVal IdColeccion As Object) As DataSet
        Return Conjunto(Datos.Tabla("SELECT o.idod, o.codigo, o.descripcion, o.unidades, c.coleccion, m.marca, f.image, " &
            "(SELECT SUM(r.cantidad * r.costo_unitario) FROM orden_desarrollo_receta r WHERE r.idod = o.idod) AS costo_total FROM orden_desarrollo o " &
            "LEFT JOIN coleccion c ON c.idcoleccion = o.idcoleccion LEFT JOIN marca m ON m.codigo_marca = o.codigo_marca LEFT JOIN foto_produccion f ON f.idfoto = o.idfoto " &
            "WHERE o.idcoleccion = @c AND o.codigo_estado <> '05' ORDER BY o.idod", "@c", CInt(Val(If(IdColeccion, 0)))))
    End Function

End Class
