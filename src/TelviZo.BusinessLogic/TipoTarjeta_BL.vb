''' <summary>Kinds of loyalty card (tarjeta_tipo) with their discount.</summary>
Public Class TipoTarjeta_BL

    Public Function nuevo(ByVal BE As TarjetaTipo_BE) As Boolean
        ' Passing 0 to Auditar starts a new audit entry for the card type.
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        ' Null flag_dscto_primera_compra is stored as 'N' and a null state as '01'. Success means
        ' the new id is above zero.
        BE.Idtipotarjeta = Datos.Insertar("INSERT INTO tarjeta_tipo (nombre, color, importe, porc_descuento, flag_dscto_primera_compra, idpuntos, codigo_estado, idauditoria) VALUES " &
                                          "(@Nombre, @Color, @Importe, @Porc_descuento, COALESCE(@Flag_dscto_primera_compra, 'N'), @Idpuntos, COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE))
        Return BE.Idtipotarjeta > 0
    End Function

    Public Function actualizar(ByVal BE As TarjetaTipo_BE) As Boolean
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        ' A null first-purchase flag is reset to 'N' rather than kept, while a null codigo_estado
        ' keeps the stored state.
        Return Datos.Ejecutar("UPDATE tarjeta_tipo SET nombre = @Nombre, color = @Color, importe = @Importe, porc_descuento = @Porc_descuento, flag_dscto_primera_compra = " &
                              "COALESCE(@Flag_dscto_primera_compra, 'N'), idpuntos = @Idpuntos, codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @Idauditoria " &
                              "WHERE idtipotarjeta = @Idtipotarjeta", Datos.DeBE(BE)) > 0
    End Function

    Public Function anular(ByVal IdTipoTarjeta As Integer, ByVal IdAuditoria As Integer) As Boolean
        ' The previous audit id is carried into an "ANULACION" entry before the row is marked
        ' '05'.
        Dim a = Datos.Auditar(IdAuditoria, "ANULACION")
        Return Datos.Ejecutar("UPDATE tarjeta_tipo SET codigo_estado = '05', idauditoria = @a WHERE idtipotarjeta = @id", "@a", a, "@id", IdTipoTarjeta) > 0
    End Function

    Public Function traerTarjetaPoriD(ByVal IdTipoTarjeta As Object) As TarjetaTipo_BE
        ' A missing card type gives an empty TarjetaTipo_BE rather than Nothing.
        Return If(Datos.Obtener(Of TarjetaTipo_BE)("SELECT idtipotarjeta, nombre, color, importe, porc_descuento, flag_dscto_primera_compra, idpuntos, codigo_estado, idauditoria " &
                                                "FROM tarjeta_tipo WHERE idtipotarjeta = @id", "@id", CInt(Val(If(IdTipoTarjeta, 0)))), New TarjetaTipo_BE)
    End Function

    Public Function traerTarejtas() As DataTable
        ' Annulled types ('05') are left out. The LEFT JOIN keeps a type whose state code has no
        ' estado row, with a null estado. Rows come cheapest importe first.
        Return Datos.Tabla("SELECT t.idtipotarjeta, t.nombre, t.color, t.importe, t.porc_descuento, t.flag_dscto_primera_compra, t.codigo_estado, e.estado, t.idauditoria " &
                           "FROM tarjeta_tipo t LEFT JOIN estado e ON e.codigo_estado = t.codigo_estado WHERE t.codigo_estado <> '05' ORDER BY t.importe")
    End Function

End Class
