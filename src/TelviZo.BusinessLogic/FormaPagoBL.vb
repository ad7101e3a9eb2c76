''' <summary>Payment terms of documents (forma_pago: codigo_forpag, forma_pago, nro_dias of credit).</summary>
Public Class FormaPagoBL

    ''' <summary>The active terms; flag_credito 'S' marks a term with days of credit.</summary>
    Public Shared Function listarTodos() As DataTable
        Return Datos.Tabla("SELECT codigo_forpag, forma_pago, nro_dias, flag_pos, CASE WHEN nro_dias > 0 THEN 'S' ELSE 'N' END AS flag_credito, codigo_estado, idauditoria FROM forma_pago WHERE codigo_estado = '01' ORDER BY codigo_forpag")
    End Function

    ''' <summary>The payment forms of the point of sale (forma_pago_venta: codigo_forma_pagoventa, forma_pagoventa), which the card report filters by.</summary>
    Public Shared Function listarTodosPOS() As DataTable
        Return Datos.Tabla("SELECT codigo_forma_pagoventa, forma_pagoventa, abreviado, codigo_estado, idauditoria FROM forma_pago_venta WHERE codigo_estado = '01' ORDER BY codigo_forma_pagoventa")
    End Function

    ''' <summary>Saves the term (codigo_forpag given, or the next one).</summary>
    Public Shared Function nuevo(ByVal BE As FormaPagoBE) As Boolean
        BE.Idauditoria = Datos.Auditar(0, "CREACION")
        If String.IsNullOrEmpty(BE.codigo_forpag) Then
            BE.codigo_forpag = Format(CInt(Datos.Escalar("SELECT COALESCE(MAX(CAST(codigo_forpag AS int)), 0) + 1 FROM forma_pago WHERE codigo_forpag ~ '^[0-9]+$'")), "000")
        End If
        Return Datos.Ejecutar("INSERT INTO forma_pago (codigo_forpag, forma_pago, nro_dias, codigo_estado, idauditoria) VALUES (@codigo_forpag, @forma_pago, @Nro_dias, " &
                              "COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function actualizaFormaPago(ByVal BE As FormaPagoBE) As Boolean
        BE.Idauditoria = Datos.Auditar(BE.Idauditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE forma_pago SET forma_pago = @forma_pago, nro_dias = @Nro_dias, codigo_estado = COALESCE(@Codigo_estado, codigo_estado), idauditoria = @Idauditoria " &
                              "WHERE codigo_forpag = @codigo_forpag", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Voids the term (it stays for the documents that carry it).</summary>
    Public Shared Function eliminaFormaPAgo(ByVal Codigo As Object) As Boolean
        Return Datos.Ejecutar("UPDATE forma_pago SET codigo_estado = '05' WHERE codigo_forpag = @c", "@c", CStr(If(Codigo, ""))) > 0
    End Function

End Class
