''' <summary>Types of promotion (tipo_promocion: discount, offer price, birthday, global discount, combo ...) and what each allows.</summary>
Public Class TipoPromocion_BL

    ''' <summary>
    ''' Most columns get upper-case aliases, but the flag_descuento_* columns, codigo_estado and
    ''' idauditoria keep their lower-case names, so readers of this result must use those exact
    ''' spellings.
    ''' </summary>
    Private Const Columnas As String = "SELECT idtipo_promocion AS IDTIPO_PROMOCION, tipo_promocion AS TIPO_PROMOCION, glosa AS GLOSA, flag_fecha_onomastico AS FLAG_FECHA_ONOMASTICO, " &
        "idtipo_onomastico AS IDTIPO_ONOMASTICO, cantidad_dias_antes_onomastico AS CANTIDAD_DIAS_ANTES_ONOMASTICO, cantidad_dias_despues_onomastico AS CANTIDAD_DIAS_DESPUES_ONOMASTICO, " &
        "cantidad_ticket_maximo AS CANTIDAD_TICKET_MAXIMO, flag_descuento AS FLAG_DESCUENTO, porc_descuento_minimo AS PORC_DESCUENTO_MINIMO, cantidad_minima_unidades AS CANTIDAD_MINIMA_UNIDADES, " &
        "flag_mxn AS FLAG_MXN, cantidad_compra AS CANTIDAD_COMPRA, cantidad_pago AS CANTIDAD_PAGO, onomastico_cantidad_items_maximo AS ONOMASTICO_CANTIDAD_ITEMS_MAXIMO, " &
        "precio_oferta AS PRECIO_OFERTA, flag_descuento_diferencial, flag_descuento_sobre_descuento, flag_descuento_global, flag_descuento_combo, flag_descuento_manual, " &
        "flag_descuento_2do_producto, flag_descuento_3grupos, flag_descuento_referencial, flag_x_dni AS FLAG_X_DNI, codigo_estado, idauditoria FROM tipo_promocion"

    ''' <summary>
    ''' This one comma-separated list drives both the INSERT column and parameter lists and the
    ''' UPDATE SET list. A column added here is written in both places but must be added to Columnas
    ''' separately to be read back.
    ''' </summary>
    Private Const Campos As String = "tipo_promocion, glosa, flag_fecha_onomastico, idtipo_onomastico, cantidad_dias_antes_onomastico, cantidad_dias_despues_onomastico, " &
        "cantidad_ticket_maximo, flag_descuento, porc_descuento_minimo, cantidad_minima_unidades, flag_mxn, cantidad_compra, cantidad_pago, onomastico_cantidad_items_maximo, " &
        "precio_oferta, flag_descuento_diferencial, flag_descuento_sobre_descuento, flag_descuento_global, flag_descuento_combo, flag_descuento_manual, flag_descuento_2do_producto, " &
        "flag_descuento_3grupos, flag_descuento_referencial, flag_x_dni"

    ''' <summary>Every type with the given SQL filter.</summary>
    Public Function traerTodos(ByVal Filtro As Object) As DataTable
        ' Columnas is wrapped as subquery x so the filter can refer to the upper-case aliases.
        ' Whatever Datos.Filtro returns is appended after the fixed WHERE 1 = 1.
        Return Datos.Tabla("SELECT * FROM (" & Columnas & ") x WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY x.IDTIPO_PROMOCION")
    End Function

    ''' <summary>The active types to choose for a promotion, and the type it has (IdTipo_Promocion) even when inactive.</summary>
    Public Function TipoPromocion(ByVal IdTipo_Promocion As Object) As DataTable
        ' The OR keeps the promotion's current type in the list even when it is no longer active,
        ' so its combo can still show it. A null or non-numeric id becomes 0 through Val.
        Return Datos.Tabla(Columnas & " WHERE codigo_estado = '01' OR idtipo_promocion = @id ORDER BY tipo_promocion", "@id", CInt(Val(If(IdTipo_Promocion, 0))))
    End Function

    Public Function traerPorID(ByVal IdTipo_Promocion As Object) As TipoPromocion_BE
        ' A missing type gives an empty TipoPromocion_BE rather than Nothing.
        Return If(Datos.Obtener(Of TipoPromocion_BE)(Columnas & " WHERE idtipo_promocion = @id", "@id", CInt(Val(If(IdTipo_Promocion, 0)))), New TipoPromocion_BE)
    End Function

    Public Function nuevo(ByVal BE As TipoPromocion_BE) As Boolean
        Using l As New Datos.Lote()
            BE.idauditoria = l.Auditar(0, "CREACION")
            ' The parameter list is derived from Campos; for example "tipo_promocion, glosa"
            ' becomes "@tipo_promocion, @glosa", and Trim drops the space after each comma.
            BE.IdTipo_Promocion = l.Insertar("INSERT INTO tipo_promocion (" & Campos & ", codigo_estado, idauditoria) VALUES (" &
                                             String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) "@" & c.Trim())) & ", COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE))
            l.Confirmar()
        End Using
        Return BE.IdTipo_Promocion > 0
    End Function

    Public Function actualizar(ByVal BE As TipoPromocion_BE) As Boolean
        Using l As New Datos.Lote()
            BE.idauditoria = l.Auditar(BE.idauditoria, "MODIFICACION")
            ' Each field in Campos becomes "name = @name", for example "glosa = @glosa". A null
            ' codigo_estado keeps the stored state.
            Dim n = l.Ejecutar("UPDATE tipo_promocion SET " & String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                               ", codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria WHERE idtipo_promocion = @IdTipo_Promocion", Datos.DeBE(BE))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Public Function anula(ByVal IdTipo_Promocion As Object, ByVal IdAuditoria As Object) As Boolean
        Using l As New Datos.Lote()
            ' A null or non-numeric audit id becomes 0 before the "ANULADO" entry is recorded.
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULADO")
            ' This is a soft annulment: the row stays with state '05', and the audit update and
            ' state change commit together.
            Dim n = l.Ejecutar("UPDATE tipo_promocion SET codigo_estado = '05', idauditoria = @aud WHERE idtipo_promocion = @id", "@aud", aud, "@id", CInt(Val(If(IdTipo_Promocion, 0))))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>Deletes the type unless a promotion uses it.</summary>
    Public Function eliminar(ByVal IdTipo_Promocion As Object) As Boolean
        ' The NOT EXISTS guard leaves any type that a motor_promocion row uses untouched. In that
        ' case the method returns False, just as it does for an id that does not exist.
        Return Datos.Ejecutar("DELETE FROM tipo_promocion WHERE idtipo_promocion = @id AND NOT EXISTS (SELECT 1 FROM motor_promocion m WHERE m.idtipo_promocion = @id)",
                              "@id", CInt(Val(If(IdTipo_Promocion, 0)))) > 0
    End Function

End Class
