''' <summary>The register's payment forms (forma_pago_venta: cash, cards, credit note, gift card, voucher, cheque, credit ...).</summary>
Public Class FormaPagoComercial_BL

    ''' <summary>
    ''' Shared SELECT that the readers below extend with WHERE and ORDER BY over alias f.
    ''' flag_pagocredito is read twice, once as flag_credito. The LEFT JOIN adds the status name and
    ''' keeps forms whose status has no row in estado.
    ''' </summary>
    Private Const Columnas As String = "SELECT f.codigo_forma_pagoventa, f.forma_pagoventa, f.abreviado, f.flag_efectivo, f.flag_pagocredito AS flag_credito, f.flag_solicita_ap, " &
        "f.tecla_atajo, f.imagen, f.flag_notacredito, f.flag_canje, f.flag_pagocredito, f.flag_vale, f.codigo_docsunat, f.flag_cheque, f.flag_gift_card, f.flag_tarjeta_debito, " &
        "f.flag_tarjeta_credito, f.cheque_dias, f.flag_venta_personal, f.cuenta, f.codigo_estado, e.estado, f.idauditoria FROM forma_pago_venta f " &
        "LEFT JOIN estado e ON e.codigo_estado = f.codigo_estado"

    ''' <summary>Saves the form under the next code ("018" ...); returns the code.</summary>
    Public Function Nuevo(ByVal BE As FormaPagoComercial_BE) As String
        ' Every new form gets a fresh creation audit (0 in), whatever IdAuditoria BE already
        ' holds.
        BE.IdAuditoria = Datos.Auditar(0, "CREACION")
        If String.IsNullOrEmpty(BE.Codigo_Forma_PagoVenta) Then
            ' The regex skips non-numeric codes, and codes 990 and above are kept out of the
            ' sequence. For example, with 001 to 017 and 999 stored, the maximum below 990 is 17,
            ' so the new code is "018". With no numeric codes the result is "001".
            BE.Codigo_Forma_PagoVenta = Format(CInt(Datos.Escalar("SELECT COALESCE(MAX(CAST(codigo_forma_pagoventa AS int)), 0) + 1 FROM forma_pago_venta WHERE codigo_forma_pagoventa ~ '^[0-9]+$' " &
                                                                  "AND CAST(codigo_forma_pagoventa AS int) < 990")), "000")
        End If
        ' Defaults come from COALESCE: each flag falls back to 'N' and the status to '01'. The
        ' affected row count is not returned.
        Datos.Ejecutar("INSERT INTO forma_pago_venta (codigo_forma_pagoventa, forma_pagoventa, abreviado, flag_efectivo, flag_solicita_ap, tecla_atajo, imagen, flag_notacredito, flag_canje, " &
                       "flag_pagocredito, flag_vale, codigo_docsunat, flag_cheque, flag_gift_card, flag_tarjeta_debito, flag_tarjeta_credito, cheque_dias, flag_venta_personal, codigo_estado, " &
                       "idauditoria) VALUES (@Codigo_Forma_PagoVenta, @Forma_PagoVenta, @Abreviado, COALESCE(@Flag_Efectivo, 'N'), COALESCE(@Flag_Solicita_AP, 'N'), @Tecla_Atajo, @Imagen, " &
                       "COALESCE(@Flag_NotaCredito, 'N'), COALESCE(@Flag_Canje, 'N'), COALESCE(@Flag_PagoCredito, 'N'), COALESCE(@Flag_Vale, 'N'), @Codigo_DocSunat, COALESCE(@Flag_Cheque, 'N'), " &
                       "COALESCE(@Flag_Gift_Card, 'N'), COALESCE(@Flag_Tarjeta_Debito, 'N'), COALESCE(@Flag_Tarjeta_Credito, 'N'), @Cheque_Dias, COALESCE(@Flag_Venta_Personal, 'N'), " &
                       "COALESCE(@Codigo_estado, '01'), @IdAuditoria)", Datos.DeBE(BE))
        ' The code is returned whether the caller supplied it or it was generated above.
        Return BE.Codigo_Forma_PagoVenta
    End Function

    Public Function Actualiza(ByVal BE As FormaPagoComercial_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' Only flag_efectivo and codigo_estado keep their stored values when BE leaves them null.
        ' Every other flag is reset to 'N', so BE must carry each flag it means to keep.
        Return Datos.Ejecutar("UPDATE forma_pago_venta SET forma_pagoventa = @Forma_PagoVenta, abreviado = @Abreviado, flag_efectivo = COALESCE(@Flag_Efectivo, flag_efectivo), " &
                              "flag_solicita_ap = COALESCE(@Flag_Solicita_AP, 'N'), tecla_atajo = @Tecla_Atajo, imagen = @Imagen, flag_notacredito = COALESCE(@Flag_NotaCredito, 'N'), " &
                              "flag_canje = COALESCE(@Flag_Canje, 'N'), flag_pagocredito = COALESCE(@Flag_PagoCredito, 'N'), flag_vale = COALESCE(@Flag_Vale, 'N'), codigo_docsunat = @Codigo_DocSunat, " &
                              "flag_cheque = COALESCE(@Flag_Cheque, 'N'), flag_gift_card = COALESCE(@Flag_Gift_Card, 'N'), flag_tarjeta_debito = COALESCE(@Flag_Tarjeta_Debito, 'N'), " &
                              "flag_tarjeta_credito = COALESCE(@Flag_Tarjeta_Credito, 'N'), cheque_dias = @Cheque_Dias, flag_venta_personal = COALESCE(@Flag_Venta_Personal, 'N'), " &
                              "codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @IdAuditoria WHERE codigo_forma_pagoventa = @Codigo_Forma_PagoVenta", Datos.DeBE(BE)) > 0
    End Function

    Public Function Obtener(ByVal Codigo As Object) As FormaPagoComercial_BE
        ' A null Codigo becomes "", which matches no row. Callers always get an entity, an empty
        ' one when the code is unknown.
        Return If(Datos.Obtener(Of FormaPagoComercial_BE)(Columnas & " WHERE f.codigo_forma_pagoventa = @c", "@c", CStr(If(Codigo, ""))), New FormaPagoComercial_BE)
    End Function

    Public Function Listar_Todos() As DataTable
        Return Datos.Tabla(Columnas & " ORDER BY f.codigo_forma_pagoventa")
    End Function

    ''' <summary>The active forms, for combos (codigo_forma_pagoventa, forma_pagoventa).</summary>
    Public Function Lista_CB() As DataTable
        ' This reuses Columnas, so the rows carry every column of the form and not just the two
        ' the combo shows.
        Return Datos.Tabla(Columnas & " WHERE f.codigo_estado = '01' ORDER BY f.codigo_forma_pagoventa")
    End Function

    Public Function ObtenerFormaPagos() As DataTable
        ' Returns the same rows as Lista_CB.
        Return Lista_CB()
    End Function

    ''' <summary>The active card forms (credit and debit); Filtro and Orden, when given, are given SQL over alias f.</summary>
    Public Function Listar_Todos_Tarjetas_Credito(Optional ByVal Filtro As Object = "", Optional ByVal Orden As Object = "") As DataTable
        ' A null or blank Orden falls back to ordering by code.
        Dim o = CStr(If(Orden, "")).Trim()
        ' The Filtro text goes through Datos.Filtro after the fixed conditions. Orden is placed
        ' into the SQL as written, so it must name columns through alias f, for example
        ' "f.forma_pagoventa".
        Return Datos.Tabla(Columnas & " WHERE f.codigo_estado = '01' AND (f.flag_tarjeta_credito = 'S' OR f.flag_tarjeta_debito = 'S')" & Datos.Filtro(Filtro) &
                           " ORDER BY " & If(o = "", "f.codigo_forma_pagoventa", o))
    End Function

    Public Function Listar_Todos_Cheques() As DataTable
        Return Datos.Tabla(Columnas & " WHERE f.codigo_estado = '01' AND f.flag_cheque = 'S' ORDER BY f.codigo_forma_pagoventa")
    End Function


    Public Function traerPorId(ByVal Codigo As Object) As FormaPagoComercial_BE
        ' Same result as Obtener, including an empty entity for an unknown code.
        Return Obtener(Codigo)
    End Function

End Class
