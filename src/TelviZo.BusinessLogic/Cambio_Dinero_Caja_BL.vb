''' <summary>Currency exchanges made at a register (cambio_dinero_caja), counted in the closing under 999.</summary>
Public Class Cambio_Dinero_Caja_BL

    Public Shared Function Obtener(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal Codigo_Cambio As Object) As Cambio_Dinero_Caja_BE
        ' The key has three parts; when Obtener gives Nothing, an empty BE is returned instead.
        Return If(Datos.Obtener(Of Cambio_Dinero_Caja_BE)("SELECT codigo_banco, cuenta_banco, codigo_cambio, glosa, fecha, moneda_origen, moneda_cambio, tipo_cambio, importe_origen, " &
                                                          "importe_cambio FROM cambio_dinero_caja WHERE codigo_banco = @b AND cuenta_banco = @c AND codigo_cambio = @id",
                                                          "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@id", CInt(Val(If(Codigo_Cambio, 0)))), New Cambio_Dinero_Caja_BE)
    End Function

    ''' <summary>Saves the exchange under the register's next number (Codigo_Cambio).</summary>
    Public Shared Function Nuevo(ByVal BE As Cambio_Dinero_Caja_BE) As Boolean
        ' Confirmar runs only after both the number read and the insert succeed; an exception in
        ' either skips it.
        Using l As New Datos.Lote()
            ' The number is counted per bank and account: the highest codigo_cambio plus 1, or 1
            ' for the first. If 1 to 7 exist, the next is 8. It is written into BE so both the
            ' insert and the caller see it.
            BE.Codigo_Cambio = CInt(l.Escalar("SELECT COALESCE(MAX(codigo_cambio), 0) + 1 FROM cambio_dinero_caja WHERE codigo_banco = @Codigo_Banco AND cuenta_banco = @Cuenta_Banco", Datos.DeBE(BE)))
            ' A null Fecha is stored as the current timestamp.
            l.Ejecutar("INSERT INTO cambio_dinero_caja (codigo_banco, cuenta_banco, codigo_cambio, glosa, fecha, moneda_origen, moneda_cambio, tipo_cambio, importe_origen, importe_cambio) " &
                       "VALUES (@Codigo_Banco, @Cuenta_Banco, @Codigo_Cambio, @Glosa, COALESCE(@Fecha, CURRENT_TIMESTAMP), @Moneda_Origen, @Moneda_Cambio, @Tipo_Cambio, @Importe_Origen, " &
                       "@Importe_Cambio)", Datos.DeBE(BE))
            l.Confirmar()
        End Using
        ' Returns True whenever no exception was thrown.
        Return True
    End Function

    Public Shared Function Actualiza(ByVal BE As Cambio_Dinero_Caja_BE) As Boolean
        ' A null Fecha keeps the stored date; the three key fields select the row and are never
        ' changed. Returns True only when a row matched.
        Return Datos.Ejecutar("UPDATE cambio_dinero_caja SET glosa = @Glosa, fecha = COALESCE(@Fecha, fecha), moneda_origen = @Moneda_Origen, moneda_cambio = @Moneda_Cambio, " &
                              "tipo_cambio = @Tipo_Cambio, importe_origen = @Importe_Origen, importe_cambio = @Importe_Cambio WHERE codigo_banco = @Codigo_Banco AND " &
                              "cuenta_banco = @Cuenta_Banco AND codigo_cambio = @Codigo_Cambio", Datos.DeBE(BE)) > 0
    End Function

End Class
