' Manages price lists as a header row (lista_precio) with one price row per product and price type
' (lista_precio_detalle). The read methods build on the shared Detalle query, adding their own
' WHERE clause. nuevo and Actualiza write the header from the Cabecera column list and then hand
' the price table to GrabarPrecios, all inside one Datos.Lote that is confirmed last.
' GrabarPrecios replaces each price row and appends a row to lista_precio_historial. Anula only
' changes the header's state, while eliminar removes history, prices and header in that order.
Imports System.Collections.Generic

''' <summary>Price lists (lista_precio) and their prices per product and price type (lista_precio_detalle); every price
''' written is also kept in lista_precio_historial.</summary>
Public Class ListaPrecio_BL

    ''' <summary>
    ''' The query has no WHERE, so callers append one. traerListaPreciosDetalleItem swaps the exact
    ''' prefix "SELECT d.idlista," to add columns, so changing that prefix makes the swap silently
    ''' do nothing. Some columns appear twice under other names (codigo, precio_pub,
    ''' precio_unitario) to suit the column names different callers read.
    ''' </summary>
    Friend Const Detalle As String = "SELECT d.idlista, d.idprecio, t.descripcion AS tipo_precio, d.secuencia, d.codigo_producto, d.codigo_producto AS codigo, " &
        "p.producto AS descripcion, p.producto, p.codigo_barras, p.categoria, p.linea, p.sublinea, p.temporada, p.color, p.talla, d.precio, d.porc_descuento, " &
        "d.precio_publico, d.porc_descuento_publico, d.precio_publico AS precio_pub, d.precio AS precio_unitario, d.flag_precio_oferta, d.precio_oferta, d.precio_dist, " &
        "d.flag_oferta_distribuidor, d.precio_oferta_distribuidor, l.codigo_moneda, m.abreviado AS simbolo_moneda FROM lista_precio_detalle d " &
        "JOIN lista_precio l ON l.idlista = d.idlista LEFT JOIN tipo_precio t ON t.idprecio = d.idprecio LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
        "LEFT JOIN moneda m ON m.codigo_moneda = l.codigo_moneda"

    ''' <summary>The prices of the list (of one price type, or all when IdPrecio is 0) whose product code or name holds Filtro. All types
    ''' (the list's editor) come with its columns ok and marca; one type (labels, a customer's prices) without them, as its callers add their own.</summary>
    Public Shared Function traerListaPreciosDetalleItem(ByVal IdLista As Object, ByVal IdPrecio As Object, ByVal Filtro As Object) As DataTable
        Dim texto = CStr(If(Filtro, "")).Trim().ToUpper()
        ' When IdPrecio is 0 (all price types), FALSE AS ok and p.marca are put in front of the
        ' columns. With one price type the plain Detalle is used.
        Dim sql = If(CInt(Val(If(IdPrecio, 0))) = 0, Detalle.Replace("SELECT d.idlista,", "SELECT FALSE AS ok, p.marca, d.idlista,"), Detalle)
        ' A blank Filtro becomes '' and switches the filter off through @f = ''. Otherwise " cam "
        ' becomes "%CAM%", which is matched against the upper-cased product name and against the
        ' product code as it is stored.
        Return Datos.Tabla(sql & " WHERE d.idlista = @l AND (@p = 0 OR d.idprecio = @p) AND (@f = '' OR d.codigo_producto LIKE @como OR UPPER(p.producto) LIKE @como) " &
                           "ORDER BY d.secuencia, d.codigo_producto, d.idprecio", "@l", CInt(Val(If(IdLista, 0))), "@p", CInt(Val(If(IdPrecio, 0))), "@f", texto, "@como", "%" & texto & "%")
    End Function

    ''' <summary>The price of the product in the list and price type (keys: the columns of the price row; empty when it has none).</summary>
    Public Shared Function traerPrecioPorProducto(ByVal IdLista As Object, ByVal IdPrecio As Object, ByVal Codigo_Producto As Object) As Hashtable
        Dim h As New Hashtable
        ' The row is identified by list, price type and product together.
        Dim dt = Datos.Tabla(Detalle & " WHERE d.idlista = @l AND d.idprecio = @p AND d.codigo_producto = @c", "@l", Kardex_BL.Id(IdLista), "@p", Kardex_BL.Id(IdPrecio),
                             "@c", CStr(If(Codigo_Producto, "")))
        ' Only the first row is copied, with one key per Detalle column (h("precio"),
        ' h("simbolo_moneda") ...). When no row matches, the Hashtable stays empty, so callers can
        ' test Count.
        If dt.Rows.Count > 0 Then
            For Each col As DataColumn In dt.Columns
                h(col.ColumnName) = dt.Rows(0)(col)
            Next
        End If
        Return h
    End Function

    ''' <summary>The prices of the product in every list (lista, tipo_precio, idlista, idprecio, precio, porc_descuento).</summary>
    Public Shared Function traerPreciosPorProducto(ByVal Codigo_Producto As Object) As DataTable
        Return Datos.Tabla("SELECT d.codigo_producto, d.idlista, l.lista, d.idprecio, t.descripcion AS tipo_precio, d.precio, d.porc_descuento FROM lista_precio_detalle d " &
                           "JOIN lista_precio l ON l.idlista = d.idlista LEFT JOIN tipo_precio t ON t.idprecio = d.idprecio WHERE d.codigo_producto = @c ORDER BY d.idlista, d.idprecio",
                           "@c", CStr(If(Codigo_Producto, "")))
    End Function

    ''' <summary>The products of the list, one row each (idlista, codigo_producto).</summary>
    Public Shared Function traerListaPreciosDetalle(ByVal IdLista As Object) As DataTable
        ' DISTINCT is needed because a product has one row per price type. Without it, a product
        ' with two types would be listed twice.
        Return Datos.Tabla("SELECT DISTINCT idlista, codigo_producto FROM lista_precio_detalle WHERE idlista = @l ORDER BY codigo_producto", "@l", CInt(Val(If(IdLista, 0))))
    End Function

    ''' <summary>The products of a purchase order with their public price in the master list, for labels (codigo_producto, descripcion, pvp, cantidad ...).</summary>
    Public Shared Function traerListaPreciosDetalleItemOC(ByVal Numero_Orden As Object) As DataTable
        ' pvp is the highest price the product has in any list flagged flag_maestro = 'S', of any
        ' price type, or 0 when it has none. The order is found by numero_orden, not by its id.
        Return Datos.Tabla("SELECT FALSE AS ok, o.numero_orden, d.codigo_producto, COALESCE(p.producto, d.descripcion_articulo) AS descripcion, d.cantidad, p.talla, p.color, " &
                           "pe.persona AS proveedor, e.empresa, COALESCE((SELECT MAX(x.precio) FROM lista_precio_detalle x JOIN lista_precio l ON l.idlista = x.idlista " &
                           "WHERE x.codigo_producto = d.codigo_producto AND l.flag_maestro = 'S'), 0) AS pvp FROM compras_orden_cabecera o " &
                           "JOIN compras_orden_detalle d ON d.idorden = o.idorden LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto LEFT JOIN persona pe ON pe.idpersona = o.idpersona " &
                           "LEFT JOIN empresa e ON e.idempresa = o.idempresa WHERE o.numero_orden = @n ORDER BY d.secuencia", "@n", CInt(Val(If(Numero_Orden, 0))))
    End Function

    Public Shared Function Lista_CB() As DataTable
        ' Only lists in state 01 are offered. Listar_Todos_Cabecera below returns every state.
        Return Datos.Tabla("SELECT idlista, lista, abreviado, codigo_moneda FROM lista_precio WHERE codigo_estado = '01' ORDER BY lista")
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Datos.Tabla("SELECT l.idlista, l.lista, l.abreviado, l.codigo_moneda, m.moneda, l.fecha_inicio, l.fecha_cierre, l.flag_vigente, l.flag_puntoventa, l.flag_maestro, " &
                           "l.codigo_estado, l.idauditoria FROM lista_precio l LEFT JOIN moneda m ON m.codigo_moneda = l.codigo_moneda ORDER BY l.lista")
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdLista As Object) As ListaPrecio_BE
        ' The alias codigo_lista fills Codigo_Lista, which Actualiza falls back on. An unknown id
        ' gives a new empty ListaPrecio_BE.
        Return If(Datos.Obtener(Of ListaPrecio_BE)("SELECT *, idlista AS codigo_lista FROM lista_precio WHERE idlista = @l", "@l", CInt(Val(If(IdLista, 0)))), New ListaPrecio_BE)
    End Function

    Private Const Cabecera As String = "lista, abreviado, obs, fecha_inicio, fecha_cierre, codigo_moneda, flag_vigente, flag_puntoventa, flag_exportacion, flag_precio_editable, " &
        "flag_descuento_editable, codigo_almacen, flag_maestro"

    Public Shared Function nuevo(ByVal BE As ListaPrecio_BE, ByVal TB_Prod As DataTable, ByVal TBDet As DataTable) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(0, "CREACION")
            BE.IdLista = l.Insertar("INSERT INTO lista_precio (" & Cabecera & ", idauditoria) VALUES (" &
                                    String.Join(", ", Array.ConvertAll(Cabecera.Split(","c), Function(c) "@" & c.Trim())) & ", @Idauditoria)", Datos.DeBE(BE))
            BE.Codigo_Lista = BE.IdLista
            GrabarPrecios(l, BE.IdLista, TB_Prod)
            l.Confirmar()
        End Using
        Return BE.IdLista > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ListaPrecio_BE, ByVal TB_Prod As DataTable, ByVal TBDet As DataTable) As Boolean
        ' IdLista can arrive as 0 from the screen; Codigo_Lista, filled from the same id by
        ' Obtener_Cabecera or nuevo, stands in.
        If BE.IdLista = 0 Then BE.IdLista = BE.Codigo_Lista
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "MODIFICACION")
            l.Ejecutar("UPDATE lista_precio SET " & String.Join(", ", Array.ConvertAll(Cabecera.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                       ", idauditoria = @Idauditoria WHERE idlista = @IdLista", Datos.DeBE(BE))
            ' the products taken out of the list (not in TBDet any more) lose their prices
            If TBDet IsNot Nothing AndAlso TBDet.Columns.Contains("codigo_producto") Then
                ' For example, the list holds A, B and C, and TBDet keeps A and C with B's row
                ' deleted. B's prices of every type are then deleted, while its history rows stay.
                ' When TBDet is Nothing or lacks codigo_producto, nothing is removed. Codes are
                ' compared as exact strings.
                Dim quedan As New List(Of String)
                For Each r As DataRow In TBDet.Rows
                    If r.RowState <> DataRowState.Deleted Then quedan.Add(CStr(r("codigo_producto")))
                Next
                For Each r As DataRow In l.Tabla("SELECT DISTINCT codigo_producto FROM lista_precio_detalle WHERE idlista = @l", "@l", BE.IdLista).Rows
                    If Not quedan.Contains(CStr(r(0))) Then l.Ejecutar("DELETE FROM lista_precio_detalle WHERE idlista = @l AND codigo_producto = @c", "@l", BE.IdLista, "@c", r(0))
                Next
            End If
            GrabarPrecios(l, BE.IdLista, TB_Prod)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Writes every price row of the table (codigo_producto, idprecio, precio ...) under the list, and its history.</summary>
    Private Shared Sub GrabarPrecios(ByVal l As Datos.Lote, ByVal IdLista As Integer, ByVal TB As DataTable)
        If TB Is Nothing Then Return
        ' secuencia is renumbered 1, 2, ... in table order. Deleted rows and rows without a code
        ' don't take a number.
        Dim sec = 0
        For Each r As DataRow In TB.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            ' Valor lets tables that name the code codigo_producto or codigo be written alike. For
            ' example, a row with codigo "P1", no idprecio and precio_unitario 25 is saved under
            ' price type 1 at price 25.
            Dim codigo = Valor(r, "codigo_producto", Valor(r, "codigo", Nothing))
            If codigo Is Nothing OrElse CStr(codigo) = "" Then Continue For
            sec += 1
            Dim p As Object() = {"@l", IdLista, "@c", CStr(codigo), "@p", CInt(Val(Valor(r, "idprecio", 1))), "@sec", sec,
                "@precio", CDec(Val(Valor(r, "precio", Valor(r, "precio_unitario", 0)))), "@desc", CDec(Val(Valor(r, "porc_descuento", 0))),
                "@pub", CDec(Val(Valor(r, "precio_publico", 0))), "@dpub", CDec(Val(Valor(r, "porc_descuento_publico", 0))),
                "@fo", CStr(Valor(r, "flag_precio_oferta", "N")), "@po", CDec(Val(Valor(r, "precio_oferta", 0))), "@pd", CDec(Val(Valor(r, "precio_dist", 0))),
                "@fod", CStr(Valor(r, "flag_oferta_distribuidor", "N")), "@pod", CDec(Val(Valor(r, "precio_oferta_distribuidor", 0))), "@u", Datos.Usuario()}
            ' Deleting before inserting makes each list, type and product combination hold one
            ' row, so writing the same row twice leaves only the last values. The same parameter
            ' array serves all three statements.
            l.Ejecutar("DELETE FROM lista_precio_detalle WHERE idlista = @l AND idprecio = @p AND codigo_producto = @c", p)
            l.Ejecutar("INSERT INTO lista_precio_detalle (idlista, idprecio, codigo_producto, secuencia, precio, porc_descuento, precio_publico, porc_descuento_publico, " &
                       "flag_precio_oferta, precio_oferta, precio_dist, flag_oferta_distribuidor, precio_oferta_distribuidor) VALUES (@l, @p, @c, @sec, @precio, @desc, @pub, @dpub, " &
                       "@fo, @po, @pd, @fod, @pod)", p)
            ' The history keeps only the price, the discount and Datos.Usuario(), and it grows
            ' with every save even when the price is unchanged.
            l.Ejecutar("INSERT INTO lista_precio_historial (idlista, idprecio, codigo_producto, precio, porc_descuento, usuario) VALUES (@l, @p, @c, @precio, @desc, @u)", p)
        Next
    End Sub

    Private Shared Function Valor(ByVal r As DataRow, ByVal Columna As String, ByVal PorDefecto As Object) As Object
        ' The default is used both for a column the table lacks and for a DBNull value.
        If Not r.Table.Columns.Contains(Columna) OrElse r.IsNull(Columna) Then Return PorDefecto
        Return r(Columna)
    End Function


    ''' <summary>Annuls a price list (state 05).</summary>
    Public Shared Function Anula(ByVal IdLista As Object, ByVal IdAuditoria As Object) As Boolean
        ' Auditar runs before the update, whether or not a row changes. The result is False for an
        ' unknown id or for a list that is already in state 05.
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        Return Datos.Ejecutar("UPDATE lista_precio SET codigo_estado = '05', idauditoria = @aud WHERE idlista = @l AND codigo_estado <> '05'", "@l", CInt(Val(If(IdLista, 0))), "@aud", aud) > 0
    End Function

    ''' <summary>Deletes a price list with its prices and their history.</summary>
    Public Shared Function eliminar(ByVal IdLista As Object) As Boolean
        Dim id = CInt(Val(If(IdLista, 0)))
        Using l As New Datos.Lote()
            ' History goes first, then prices, then the header. The result reports only whether
            ' the header row existed.
            l.Ejecutar("DELETE FROM lista_precio_historial WHERE idlista = @l", "@l", id)
            l.Ejecutar("DELETE FROM lista_precio_detalle WHERE idlista = @l", "@l", id)
            Dim n = l.Ejecutar("DELETE FROM lista_precio WHERE idlista = @l", "@l", id)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
