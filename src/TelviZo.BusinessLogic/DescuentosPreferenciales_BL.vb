' Keeps one preferential-discount header per customer in descuento_preferencial, with three child
' levels keyed by the same idpersona: per brand, per brand and category, and excluded
' characteristic items. traerPorID builds a BE from the header and the three child lists, and the
' other traer methods return DataTables for grids. nuevo and actualizar both go through Grabar.
' Grabar finds the customer with Persona and writes the header in one Datos.Lote. It then deletes
' every child row and inserts them again from the BE lists before Confirmar. Anula only sets state
' '05', which traerPorID and traerDetallePorCliente filter out and traerTodos does not.
Imports System.Collections.Generic

''' <summary>Preferential discounts of customers (descuento_preferencial, one per customer): a general percentage, or, when flag_por_tienda
''' is 'S', a percentage per brand (descuento_preferencial_marca) and per brand and category (descuento_preferencial_categoria), with the
''' characteristic items excluded from them (descuento_preferencial_item).</summary>
Public Class DescuentosPreferenciales_BL

    ''' <summary>The customers with preferential discounts registered between the dates (either may be unset).</summary>
    Public Function traerTodos(ByVal FechaInicio As Date, ByVal FechaFin As Date) As DataTable
        ' A date before year 1753, such as an unset Date (year 1), is passed as Nothing, so its
        ' CAST(... AS timestamp) IS NULL test is true and that bound is dropped. The end bound is
        ' the day after FechaFin, compared with <, so records at 23:59 on the last day are still
        ' included.
        Return Datos.Tabla("SELECT d.idpersona, d.idpersona AS idpartida, p.persona, p.numero_identidad, d.porc_descuento, d.flag_por_tienda, d.codigo_estado, d.fecha_registro, " &
                           "d.idauditoria FROM descuento_preferencial d LEFT JOIN persona p ON p.idpersona = d.idpersona WHERE (CAST(@ini AS timestamp) IS NULL OR d.fecha_registro >= @ini) " &
                           "AND (CAST(@fin AS timestamp) IS NULL OR d.fecha_registro < @fin) ORDER BY p.persona", "@ini", If(FechaInicio.Year < 1753, Nothing, CObj(FechaInicio.Date)),
                           "@fin", If(FechaFin.Year < 1753, Nothing, CObj(FechaFin.Date.AddDays(1))))
    End Function

    ''' <summary>The customer's discount (an empty one with porc_descuento 0 when none or annulled).</summary>
    Public Function traerPorID(ByVal IdPersona As Object) As DescuentosPreferenciales_BE
        ' Val reads the leading number of the value: Nothing gives 0, "12abc" gives 12, and a
        ' non-numeric text gives 0.
        Dim id = CInt(Val(If(IdPersona, 0)))
        ' Annulled headers (state '05') are not read, so an annulled customer is treated the same
        ' as one with no discount.
        Dim BE = Datos.Obtener(Of DescuentosPreferenciales_BE)("SELECT idpersona, porc_descuento, flag_por_tienda, codigo_estado FROM descuento_preferencial WHERE idpersona = @p AND codigo_estado <> '05'", "@p", id)
        ' The child lists are only loaded when an active header exists.
        If BE Is Nothing Then Return New DescuentosPreferenciales_BE With {.flag_por_tienda = "N"}
        ' The children are loaded whatever flag_por_tienda says, so the BE can carry brand rows
        ' even for a general discount.
        BE.marcas = Datos.Lista(Of DescuentosPreferenciales_BE.MarcasBE)("SELECT codigo_marca, porc_descuento FROM descuento_preferencial_marca WHERE idpersona = @p", "@p", id)
        BE.marca_categoria = Datos.Lista(Of DescuentosPreferenciales_BE.MarcaCategoriaBE)("SELECT codigo_marca, idcategoria, porc_descuento FROM descuento_preferencial_categoria WHERE idpersona = @p", "@p", id)
        ' idpersona is read into each item so that Persona can fall back to it when the BE itself
        ' has no customer.
        BE.marca_categoria_item = Datos.Lista(Of DescuentosPreferenciales_BE.MarcasCategoriaItemBE)("SELECT idcaracteristica, iditem, idpersona FROM descuento_preferencial_item WHERE idpersona = @p", "@p", id)
        Return BE
    End Function

    ''' <summary>
    ''' Brand discounts with the brand name. The LEFT JOIN keeps rows whose brand is missing from
    ''' marca, with a null name. No header state is checked, so rows of an annulled customer are
    ''' returned too.
    ''' </summary>
    Public Function traerDesctosPorMarca(ByVal IdPersona As Object) As DataTable
        Return Datos.Tabla("SELECT d.idpersona, d.codigo_marca, m.marca, d.porc_descuento FROM descuento_preferencial_marca d LEFT JOIN marca m ON m.codigo_marca = d.codigo_marca " &
                           "WHERE d.idpersona = @p ORDER BY m.marca", "@p", CInt(Val(If(IdPersona, 0))))
    End Function

    ''' <summary>
    ''' Upper-case aliases name the grid columns. Rows are sorted by brand code and then by category
    ''' name.
    ''' </summary>
    Public Function traerDesctosPorMarcaCategoria(ByVal IdPersona As Object) As DataTable
        Return Datos.Tabla("SELECT d.idpersona AS IDPERSONA, d.codigo_marca AS CODIGO_MARCA, d.idcategoria AS IDCATEGORIA, c.categoria AS CATEGORIA, d.porc_descuento AS PORC_DESCUENTO " &
                           "FROM descuento_preferencial_categoria d LEFT JOIN familia_categoria c ON c.idcategoria = d.idcategoria WHERE d.idpersona = @p ORDER BY d.codigo_marca, c.categoria",
                           "@p", CInt(Val(If(IdPersona, 0))))
    End Function

    ''' <summary>The discounts of the customer per category for the brand (IDCATEGORIA, CATEGORIA, PORC_DESCUENTO).</summary>
    Public Function traerDesctosPorMarcaPorCategoria(ByVal IdPersona As Object, ByVal Codigo_Marca As Object) As DataTable
        ' The brand code goes through Val and CInt like the customer, so it is compared as an
        ' integer.
        Return Datos.Tabla("SELECT d.idcategoria AS IDCATEGORIA, c.categoria AS CATEGORIA, d.porc_descuento AS PORC_DESCUENTO FROM descuento_preferencial_categoria d " &
                           "LEFT JOIN familia_categoria c ON c.idcategoria = d.idcategoria WHERE d.idpersona = @p AND d.codigo_marca = @m ORDER BY c.categoria",
                           "@p", CInt(Val(If(IdPersona, 0))), "@m", CInt(Val(If(Codigo_Marca, 0))))
    End Function

    ''' <summary>The characteristic items the customer's discounts don't apply to (IDPERSONA, IDCARACTERISTICA, CARACTERISTICA, IDITEM, ITEM).</summary>
    Public Function traerDesctosPorCategoria(ByVal IdPersona As Object) As DataTable
        ' Both LEFT JOINs keep an exclusion even when its characteristic or item has no name row.
        Return Datos.Tabla("SELECT d.idpersona AS IDPERSONA, d.idcaracteristica AS IDCARACTERISTICA, c.caracteristica AS CARACTERISTICA, d.iditem AS IDITEM, i.item AS ITEM " &
                           "FROM descuento_preferencial_item d LEFT JOIN caracteristica c ON c.idcaracteristica = d.idcaracteristica LEFT JOIN caracteristica_item i ON i.iditem = d.iditem " &
                           "WHERE d.idpersona = @p ORDER BY c.caracteristica, i.item", "@p", CInt(Val(If(IdPersona, 0))))
    End Function

    ''' <summary>The customer's active preferential discount, one row per level (tipo, marca, categoria, caracteristica, item, porc_descuento):
    ''' the general percentage, or per brand and per brand and category when flag_por_tienda is 'S'; then the excluded items.</summary>
    Public Function traerDetallePorCliente(ByVal IdPersona As Object) As DataTable
        ' Builds the detail as four UNION ALL branches numbered 1 to 4 in orden, so the ORDER BY
        ' keeps the levels grouped. The first branch's CASTs fix the column types for the NULLs of
        ' the later branches. GENERAL appears only when the flag is not 'S', with null counting as
        ' 'N'. MARCA and MARCA Y CATEGORIA appear only when it is 'S'. EXCLUIDO always appears,
        ' with 0 as its percentage. For example, flag 'S' with two brands, one brand-category pair
        ' and one exclusion gives 2 + 1 + 1 rows and no GENERAL row.
        Return Datos.Tabla("SELECT 1 AS orden, CAST('GENERAL' AS varchar(30)) AS tipo, CAST(NULL AS varchar(100)) AS marca, CAST(NULL AS varchar(100)) AS categoria, " &
                           "CAST(NULL AS varchar(100)) AS caracteristica, CAST(NULL AS varchar(100)) AS item, d.porc_descuento FROM descuento_preferencial d " &
                           "WHERE d.idpersona = @p AND d.codigo_estado <> '05' AND COALESCE(d.flag_por_tienda, 'N') <> 'S' " &
                           "UNION ALL SELECT 2, 'MARCA', m.marca, NULL, NULL, NULL, x.porc_descuento FROM descuento_preferencial d JOIN descuento_preferencial_marca x " &
                           "ON x.idpersona = d.idpersona LEFT JOIN marca m ON m.codigo_marca = x.codigo_marca WHERE d.idpersona = @p AND d.codigo_estado <> '05' AND d.flag_por_tienda = 'S' " &
                           "UNION ALL SELECT 3, 'MARCA Y CATEGORIA', m.marca, c.categoria, NULL, NULL, x.porc_descuento FROM descuento_preferencial d JOIN descuento_preferencial_categoria x " &
                           "ON x.idpersona = d.idpersona LEFT JOIN marca m ON m.codigo_marca = x.codigo_marca LEFT JOIN familia_categoria c ON c.idcategoria = x.idcategoria " &
                           "WHERE d.idpersona = @p AND d.codigo_estado <> '05' AND d.flag_por_tienda = 'S' " &
                           "UNION ALL SELECT 4, 'EXCLUIDO', NULL, NULL, ca.caracteristica, i.item, 0 FROM descuento_preferencial d JOIN descuento_preferencial_item x " &
                           "ON x.idpersona = d.idpersona LEFT JOIN caracteristica ca ON ca.idcaracteristica = x.idcaracteristica LEFT JOIN caracteristica_item i ON i.iditem = x.iditem " &
                           "WHERE d.idpersona = @p AND d.codigo_estado <> '05' ORDER BY orden, marca, categoria, caracteristica, item", "@p", CInt(Val(If(IdPersona, 0))))
    End Function

    ''' <summary>
    ''' Fails when the customer already has a header.
    ''' </summary>
    Public Function nuevo(ByVal BE As DescuentosPreferenciales_BE) As Boolean
        Return Grabar(BE, True)
    End Function

    ''' <summary>
    ''' Fails when no header row exists to update.
    ''' </summary>
    Public Function actualizar(ByVal BE As DescuentosPreferenciales_BE) As Boolean
        Return Grabar(BE, False)
    End Function

    ''' <summary>The customer of the discount: the BE's idpersona (set by the screen from its customer field), else that of its excluded items.</summary>
    Private Shared Function Persona(ByVal BE As DescuentosPreferenciales_BE) As Integer
        ' Reads idpersona by reflection, ignoring case, so it works with any casing of the BE
        ' property. A missing property or a value of 0 falls through to the excluded items.
        Dim pr = BE.GetType().GetProperty("idpersona", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        If pr IsNot Nothing AndAlso Val(If(pr.GetValue(BE, Nothing), 0)) <> 0 Then Return CInt(Val(pr.GetValue(BE, Nothing)))
        ' Only the first excluded item is consulted.
        If BE.marca_categoria_item IsNot Nothing AndAlso BE.marca_categoria_item.Count > 0 Then Return BE.marca_categoria_item(0).IDPERSONA
        Return 0
    End Function

    Private Function Grabar(ByVal BE As DescuentosPreferenciales_BE, ByVal Nuevo As Boolean) As Boolean
        ' A result of 0 means no customer could be found, and the method returns before any batch
        ' is opened.
        Dim id = Persona(BE)
        If id = 0 Then Return False
        ' codigo_estado is read the same way, and a missing property or a Nothing value becomes
        ' '01'. The flag defaults to 'N'.
        Dim estado = BE.GetType().GetProperty("codigo_estado", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim p = Datos.DeBE(BE, "@p", id, "@estado", If(estado Is Nothing, "01", If(estado.GetValue(BE, Nothing), "01")), "@flag_por_tienda", If(BE.flag_por_tienda, "N"))
        Using l As New Datos.Lote()
            ' The header's current audit id, 0 when the customer has no header. It serves both as
            ' the existence test and as the audit to continue.
            Dim aud = CInt(Val(If(l.Escalar("SELECT idauditoria FROM descuento_preferencial WHERE idpersona = @p", "@p", id), 0)))
            If Nuevo AndAlso aud <> 0 Then Return False ' the customer already has one
            ' The returned audit id is stored on the header by both the INSERT and the UPDATE.
            aud = l.Auditar(aud, If(Nuevo, "CREACION", "MODIFICACION"))
            If Nuevo Then
                l.Ejecutar("INSERT INTO descuento_preferencial (idpersona, porc_descuento, flag_por_tienda, codigo_estado, idauditoria) VALUES (@p, @porc_descuento, @flag_por_tienda, @estado, @aud)",
                           Datos.DeBE(BE, p.Concat(New Object() {"@aud", aud}).ToArray()))
            ElseIf l.Ejecutar("UPDATE descuento_preferencial SET porc_descuento = @porc_descuento, flag_por_tienda = @flag_por_tienda, codigo_estado = @estado, idauditoria = @aud " &
                              "WHERE idpersona = @p", Datos.DeBE(BE, p.Concat(New Object() {"@aud", aud}).ToArray())) = 0 Then
                ' When nothing matched the UPDATE, the method returns before any child row is
                ' touched.
                Return False
            End If
            ' The child levels are replaced as a whole, so a Nothing list on the BE clears that
            ' level. The table names are fixed literals.
            For Each t In New String() {"descuento_preferencial_marca", "descuento_preferencial_categoria", "descuento_preferencial_item"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idpersona = @p", "@p", id)
            Next
            ' The NOT EXISTS guard skips duplicates within the list: if brand 7 appears twice,
            ' only the first percentage is stored.
            For Each m In If(BE.marcas, New List(Of DescuentosPreferenciales_BE.MarcasBE))
                l.Ejecutar("INSERT INTO descuento_preferencial_marca (idpersona, codigo_marca, porc_descuento) SELECT @p, @codigo_marca, @porc_descuento " &
                           "WHERE NOT EXISTS (SELECT 1 FROM descuento_preferencial_marca WHERE idpersona = @p AND codigo_marca = @codigo_marca)", Datos.DeBE(m, "@p", id))
            Next
            ' Duplicates are judged on the pair of brand and category.
            For Each c In If(BE.marca_categoria, New List(Of DescuentosPreferenciales_BE.MarcaCategoriaBE))
                l.Ejecutar("INSERT INTO descuento_preferencial_categoria (idpersona, codigo_marca, idcategoria, porc_descuento) SELECT @p, @codigo_marca, @idcategoria, @porc_descuento " &
                           "WHERE NOT EXISTS (SELECT 1 FROM descuento_preferencial_categoria WHERE idpersona = @p AND codigo_marca = @codigo_marca AND idcategoria = @idcategoria)", Datos.DeBE(c, "@p", id))
            Next
            ' The upper-case parameters match the item BE properties. The row is stored under the
            ' resolved customer @p, not under the item's own IDPERSONA.
            For Each i In If(BE.marca_categoria_item, New List(Of DescuentosPreferenciales_BE.MarcasCategoriaItemBE))
                l.Ejecutar("INSERT INTO descuento_preferencial_item (idpersona, idcaracteristica, iditem) SELECT @p, @IDCARACTERISTICA, @IDITEM " &
                           "WHERE NOT EXISTS (SELECT 1 FROM descuento_preferencial_item WHERE idpersona = @p AND idcaracteristica = @IDCARACTERISTICA AND iditem = @IDITEM)", Datos.DeBE(i, "@p", id))
            Next
            ' Confirmar is reached only after the header and every child insert have run.
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' A logical annulment: the audit entry is recorded as ANULADO and the header's state becomes
    ''' '05'. The child rows are kept. The result tells whether a header row was changed.
    ''' </summary>
    Public Function Anula(ByVal IdPersona As Object, ByVal IdAuditoria As Object) As Boolean
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULADO")
            Dim n = l.Ejecutar("UPDATE descuento_preferencial SET codigo_estado = '05', idauditoria = @aud WHERE idpersona = @p", "@aud", aud, "@p", CInt(Val(If(IdPersona, 0))))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>
    ''' A physical delete that removes the children before the header. Only header rows count toward
    ''' the result, so a customer with child rows but no header returns False even though those rows
    ''' were deleted.
    ''' </summary>
    Public Function eliminar(ByVal IdPersona As Object) As Boolean
        Using l As New Datos.Lote()
            For Each t In New String() {"descuento_preferencial_marca", "descuento_preferencial_categoria", "descuento_preferencial_item"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idpersona = @p", "@p", CInt(Val(If(IdPersona, 0))))
            Next
            Dim n = l.Ejecutar("DELETE FROM descuento_preferencial WHERE idpersona = @p", "@p", CInt(Val(If(IdPersona, 0))))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
