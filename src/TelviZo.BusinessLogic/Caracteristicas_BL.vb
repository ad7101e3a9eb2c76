''' <summary>Characteristics of products (caracteristica: colour, size, material ...) and their items (caracteristica_item).</summary>
Public Class Caracteristicas_BL

    ''' <summary>
    ''' Joins each item to its characteristic so every row carries the characteristic's name.
    ''' Callers append their own WHERE and ORDER BY, so this constant must not contain a WHERE.
    ''' </summary>
    Private Const Items As String = "SELECT i.iditem, i.item, i.abreviado, i.codigo_estado, i.idcaracteristica, c.caracteristica FROM caracteristica_item i " &
        "JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica"

    Public Function traerCaracteristicas() As DataTable
        ' Returns all characteristics, whatever their estado.
        Return Datos.Tabla("SELECT idcaracteristica, caracteristica, identificador, flag_planificacion, codigo_estado FROM caracteristica ORDER BY caracteristica")
    End Function

    ''' <summary>The characteristic(s) of the identifier (idcaracteristica, caracteristica, identificador).</summary>
    Public Function traerCaracteristicaPorIdentificador(ByVal Identificador As Object) As DataTable
        ' Column aliases are upper case; a null identificador is looked up as ''.
        Return Datos.Tabla("SELECT idcaracteristica AS IDCARACTERISTICA, caracteristica AS CARACTERISTICA, identificador AS IDENTIFICADOR FROM caracteristica " &
                           "WHERE identificador = @i ORDER BY idcaracteristica", "@i", CStr(If(Identificador, "")))
    End Function

    ''' <summary>
    ''' The join is wrapped in a subselect so the ok column can be added and the rows ordered by
    ''' item. Items of every estado are included, unlike the Light version.
    ''' </summary>
    Public Function traerItemsPorCaracteristica(ByVal IdCaracteristica As Object) As DataTable
        ' ok: the tick the colour and size grids of the product screens give each item, unticked at first.
        Return Datos.Tabla("SELECT t.*, FALSE AS ok FROM (" & Items & " WHERE i.idcaracteristica = @c) t ORDER BY t.item", "@c", CInt(Val(If(IdCaracteristica, 0))))
    End Function

    ''' <summary>The active items of the characteristic, few columns (iditem, item).</summary>
    Public Function traerItemsPorCaracteristicaLight(ByVal IdCaracteristica As Object) As DataTable
        ' Returns only active items.
        Return Datos.Tabla("SELECT iditem, item FROM caracteristica_item WHERE idcaracteristica = @c AND codigo_estado = '01' ORDER BY item", "@c", CInt(Val(If(IdCaracteristica, 0))))
    End Function

    Public Function traerItemPorCaracteristicaPorItem(ByVal IdCaracteristica As Object, ByVal IdItem As Object) As Caracteristicas_BE.ItemBE
        ' idcaracteristica is aliased as idcaracteristicas to match the ItemBE field. An empty
        ' ItemBE comes back when there is no match.
        Return If(Datos.Obtener(Of Caracteristicas_BE.ItemBE)("SELECT iditem, item, abreviado, codigo_estado, idcaracteristica AS idcaracteristicas FROM caracteristica_item " &
                                                             "WHERE idcaracteristica = @c AND iditem = @i", "@c", CInt(Val(If(IdCaracteristica, 0))), "@i", CInt(Val(If(IdItem, 0)))),
                  New Caracteristicas_BE.ItemBE)
    End Function

    Public Function nuevaCaracteristica(ByVal BE As Caracteristicas_BE) As Boolean
        ' The new id is written back into BE, and estado defaults to '01'.
        BE.Idcaracteristica = Datos.Insertar("INSERT INTO caracteristica (caracteristica, identificador, codigo_estado) VALUES (@Caracteristica, @Identificador, COALESCE(@Codigo_estado, '01'))", Datos.DeBE(BE))
        Return BE.Idcaracteristica > 0
    End Function

    Public Function nuevoItem(ByVal BE As Caracteristicas_BE.ItemBE) As Boolean
        ' The @idcaracteristicas parameter is filled from the ItemBE field of that name.
        BE.iditem = Datos.Insertar("INSERT INTO caracteristica_item (idcaracteristica, item, abreviado, codigo_estado) VALUES (@idcaracteristicas, @item, @abreviado, COALESCE(@Codigo_estado, '01'))",
                                   Datos.DeBE(BE))
        Return BE.iditem > 0
    End Function

    Public Function actualizarItem(ByVal BE As Caracteristicas_BE.ItemBE) As Boolean
        ' Takes Codigo_estado exactly as given, with no default.
        Return Datos.Ejecutar("UPDATE caracteristica_item SET item = @item, abreviado = @abreviado, codigo_estado = @Codigo_estado WHERE iditem = @iditem", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>The first item of the characteristic ("" when it has none, so it can be deleted).</summary>
    Public Function buscarCaracteristicaEnItems(ByVal IdCaracteristica As Integer) As String
        ' MIN gives null when there are no items, which becomes "". With items L, M and S it
        ' returns "L".
        Return CStr(If(Datos.Escalar("SELECT MIN(item) FROM caracteristica_item WHERE idcaracteristica = @c", "@c", IdCaracteristica), ""))
    End Function

    ''' <summary>The first product that has the item ("" when none, so it can be deleted).</summary>
    Public Function buscarItemEnProductos(ByVal IdItem As Integer) As String
        ' Same rule: "" means no product uses the item.
        Return CStr(If(Datos.Escalar("SELECT MIN(codigo_producto) FROM producto_caracteristica WHERE iditem = @i", "@i", IdItem), ""))
    End Function

    Public Function eliminarCaracteristica(ByVal IdCaracteristica As Integer) As Boolean
        ' Deletes without checking for items; an empty result from buscarCaracteristicaEnItems is
        ' what shows there are none.
        Return Datos.Ejecutar("DELETE FROM caracteristica WHERE idcaracteristica = @c", "@c", IdCaracteristica) > 0
    End Function

    Public Function eliminarItem(ByVal IdItem As Integer) As Boolean
        ' Deletes without checking products; buscarItemEnProductos returning "" shows no product
        ' uses the item.
        Return Datos.Ejecutar("DELETE FROM caracteristica_item WHERE iditem = @i", "@i", IdItem) > 0
    End Function

    ''' <summary>The items of the size characteristic (identificador TALLA).</summary>
    Public Shared Function LLenarTallas() As DataTable
        ' Finds the size characteristic by its identifier text 'TALLA', not by id, and returns
        ' only active items.
        Return Datos.Tabla(Items & " WHERE c.identificador = 'TALLA' AND i.codigo_estado = '01' ORDER BY i.item")
    End Function

End Class
