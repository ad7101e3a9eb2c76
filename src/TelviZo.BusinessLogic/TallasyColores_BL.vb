Imports System.Collections.Generic

''' <summary>The sizes and colours of a development order (orden_desarrollo_talla / _color) and the quantity of each
''' size-colour pair (orden_desarrollo_talla_color). Sizes and colours are the items of the characteristics TALLA and COLOR.</summary>
Public Class TallasyColores_BL

    ''' <summary>Every size, ok marking those of the order (ok, idtalla, talla, abreviado).</summary>
    Public Shared Function Lista_Todos_Tallas(ByVal IdOD As Object) As DataTable
        Return Datos.Tabla("SELECT EXISTS (SELECT 1 FROM orden_desarrollo_talla t WHERE t.idod = @od AND t.idtalla = i.iditem) AS ok, i.iditem AS idtalla, i.item AS talla, i.abreviado " &
                           "FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE c.identificador = 'TALLA' AND i.codigo_estado = '01' ORDER BY i.iditem",
                           "@od", CInt(Val(If(IdOD, 0))))
    End Function

    ''' <summary>Every colour, ok marking those of the order (ok, idcolor, color, abreviado).</summary>
    Public Shared Function Lista_Todos_Colores(ByVal IdOD As Object) As DataTable
        Return Datos.Tabla("SELECT EXISTS (SELECT 1 FROM orden_desarrollo_color t WHERE t.idod = @od AND t.idcolor = i.iditem) AS ok, i.iditem AS idcolor, i.item AS color, i.abreviado " &
                           "FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE c.identificador = 'COLOR' AND i.codigo_estado = '01' ORDER BY i.item",
                           "@od", CInt(Val(If(IdOD, 0))))
    End Function

    ''' <summary>The quantities of the order per colour and size (idod, idcolor, color, idtalla, talla, cantidad).</summary>
    Public Shared Function Lista_Todos_Talla_Color(ByVal IdOD As Object) As DataTable
        Return Datos.Tabla("SELECT x.idod, x.idcolor, c.item AS color, x.idtalla, t.item AS talla, x.cantidad FROM orden_desarrollo_talla_color x " &
                           "LEFT JOIN caracteristica_item c ON c.iditem = x.idcolor LEFT JOIN caracteristica_item t ON t.iditem = x.idtalla WHERE x.idod = @od ORDER BY x.idcolor, x.idtalla",
                           "@od", CInt(Val(If(IdOD, 0))))
    End Function

    ''' <summary>Replaces the order's sizes, colours and quantities.</summary>
    Public Shared Function Actualizar(ByVal BE As List(Of TallasyColores_BE), ByVal IdOD As Object, ByVal Tallas() As DataRow, ByVal Colores() As DataRow) As Boolean
        Dim od = CInt(Val(If(IdOD, 0)))
        Using l As New Datos.Lote()
            For Each t In New String() {"orden_desarrollo_talla", "orden_desarrollo_color", "orden_desarrollo_talla_color"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idod = @od", "@od", od)
            Next
            For Each r In If(Tallas, New DataRow() {})
                l.Ejecutar("INSERT INTO orden_desarrollo_talla (idod, idtalla) VALUES (@od, @t)", "@od", od, "@t", CInt(r("idtalla")))
            Next
            For Each r In If(Colores, New DataRow() {})
                l.Ejecutar("INSERT INTO orden_desarrollo_color (idod, idcolor) VALUES (@od, @c)", "@od", od, "@c", CInt(r("idcolor")))
            Next
            For Each x In If(BE, New List(Of TallasyColores_BE))
                l.Ejecutar("INSERT INTO orden_desarrollo_talla_color (idod, idcolor, idtalla, cantidad) VALUES (@od, @idcolor, @idtalla, @cantidad)", Datos.DeBE(x, "@od", od))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
