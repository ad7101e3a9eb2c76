''' <summary>Builds the vouchers of documents whose lines are given as tables (not saved here: the caller records them with its document).</summary>
Public Class Asiento_BL

    ''' <summary>The voucher of an exchange of documents for bills of exchange (letras por cobrar), in the book codigo_libro_letra_x_cobrar:
    ''' each letter (TB_Cuota) is charged (D) to LETRAS POR COBRAR of its currency, each exchanged document (TB_Det: cuenta, dh, importe ...)
    ''' is cleared on its own account and side.</summary>
    Public Shared Function Asiento_Documento_Letra_x_Cobrar(ByVal BE As Credito_BE, ByVal TB_Det As DataTable, ByVal TB_Cuota As DataTable) As Voucher_BE
        Dim tc = If(BE.Tipo_Cambio = 0, 1D, BE.Tipo_Cambio)
        Dim Vou As New Voucher_BE With {.IdVoucher = BE.IdVoucher, .Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_letra_x_cobrar"), .Fecha = BE.Fecha,
            .Anio = BE.Fecha.Year, .Mes = BE.Fecha.Month, .Glosa = BE.Glosa, .Tipo_Cambio = tc, .Codigo_Moneda = BE.Codigo_Moneda, .Moneda = If(BE.Codigo_Moneda = "01", "S", "$"),
            .Flag_Automatico = "S", .Flag_Asiento_LetraXCobrar = "S", .IdAuditoria = 0, .Detalles = New List(Of Voucher_BE.DetalleBE)}
        Dim ultima As Voucher_BE.DetalleBE = Nothing
        If TB_Cuota IsNot Nothing Then
            For Each r As DataRow In TB_Cuota.Rows
                Dim moneda = CStr(Valor(r, "codigo_moneda", BE.Codigo_Moneda))
                ' The letter's amount is the one its screen shows (importe); a reopened credit's letters also carry the total they were saved with.
                Dim d = Linea(Vou, moneda, CDec(Valor(r, "importe", Valor(r, "importe_total", 0))), "D", tc)
                d.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(If(moneda = "01", "LETRAS POR COBRAR MN", "LETRAS POR COBRAR ME"), BE.Fecha.Year)
                ' The letter's document is the one it is issued as: its series (1, as the credit issues it) and number (001-1), not the bare number.
                d.Codigo_Documento = CStr(Valor(r, "codigo_documento", "")) : d.Documento = Format(CInt(Valor(r, "numero_serie", 1)), "000") & "-" & CStr(Valor(r, "documento", ""))
                ' A letter not issued yet (first save) is of the letters' document type, as the credit issues it.
                If d.Codigo_Documento = "" Then d.Codigo_Documento = Documento_BL.Obtener_Codigo_Documento("flag_letraxcobrar")
                ' its due date is the one the screen shows and edits (fecha_vence); a reopened credit's letters also carry the saved one
                d.Fecha_Vencimiento = CDate(Valor(r, "fecha_vence", Valor(r, "fecha_vencimiento", BE.Fecha)))
                d.IdPersona = BE.IdPersona : d.Tipo_Persona = BE.Tipo_Persona
                ultima = d
            Next
        End If
        If TB_Det IsNot Nothing Then
            For Each r As DataRow In TB_Det.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                Dim moneda = CStr(Valor(r, "codigo_moneda", BE.Codigo_Moneda))
                Dim d = Linea(Vou, moneda, Math.Abs(CDec(Valor(r, "importe", 0))), CStr(Valor(r, "dh", "H")), CDec(Valor(r, "tipo_cambio", tc)))
                d.Cuenta = CStr(Valor(r, "cuenta", "")).Trim()
                ' A sales document picked into the credit carries no account: it leaves the receivables of its currency.
                If d.Cuenta = "" Then d.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(If(moneda = "01", "FACTURAS POR COBRAR MN", "FACTURAS POR COBRAR ME"), BE.Fecha.Year)
                d.Codigo_Documento = CStr(Valor(r, "codigo_documento", "")) : d.Documento = CStr(Valor(r, "documento", ""))
                d.Centro_Costo = CStr(Valor(r, "centro_costo", "")) : d.Partida = CStr(Valor(r, "partida", ""))
                d.Codigo_Concepto = CInt(Valor(r, "codigo_concepto", 0)) : d.IdAnexo = CInt(Valor(r, "idanexo", 0))
                d.IdPersona = CInt(Valor(r, "idpersona", BE.IdPersona)) : d.Tipo_Persona = CInt(Valor(r, "tipo_persona", BE.Tipo_Persona))
                If CStr(Valor(r, "glosa", "")) <> "" Then d.Glosa = CStr(r("glosa"))
            Next
        End If
        ' The letters split the credit in its currency: the last one takes what rounding leaves in the other, so the voucher balances in both.
        If ultima IsNot Nothing AndAlso Saldo(Vou, BE.Codigo_Moneda = "01") = 0 Then
            If BE.Codigo_Moneda = "01" Then ultima.Importe_Dolares -= Saldo(Vou, False) Else ultima.Importe_Soles -= Saldo(Vou, True)
        End If
        Return Vou
    End Function

    Private Shared Function Saldo(ByVal Vou As Voucher_BE, ByVal Soles As Boolean) As Decimal
        Return Vou.Detalles.Sum(Function(d) If(d.DH = "H", -1D, 1D) * If(Soles, d.Importe_Soles, d.Importe_Dolares))
    End Function

    Private Shared Function Linea(ByVal Vou As Voucher_BE, ByVal Moneda As String, ByVal Importe As Decimal, ByVal DH As String, ByVal tc As Decimal) As Voucher_BE.DetalleBE
        If tc = 0 Then tc = 1
        Dim d As New Voucher_BE.DetalleBE With {.Secuencia = Vou.Detalles.Count + 1, .DH = DH, .Glosa = Vou.Glosa, .Fecha = Vou.Fecha, .Codigo_Moneda = Moneda,
            .Moneda = If(Moneda = "01", "S", "$"), .Tipo_Cambio = tc, .Flag_Inafecto = "S", .Flag_Afecto = "N", .Analitico = "",
            .Importe_Soles = Math.Round(If(Moneda = "01", Importe, Importe * tc), 2), .Importe_Dolares = Math.Round(If(Moneda = "01", Importe / tc, Importe), 2)}
        Vou.Detalles.Add(d)
        Return d
    End Function

    Private Shared Function Valor(ByVal r As DataRow, ByVal Columna As String, ByVal PorDefecto As Object) As Object
        If Not r.Table.Columns.Contains(Columna) OrElse IsDBNull(r(Columna)) Then Return PorDefecto
        Return r(Columna)
    End Function

End Class
