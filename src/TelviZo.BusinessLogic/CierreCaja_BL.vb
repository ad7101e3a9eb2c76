''' <summary>Closings of a register's day (cierre_caja_deposito, with the day's totals per payment form in cierre_caja_deposito_detalle)
''' and their bank deposit, several closings deposited together under one IDGRUPODEPOSITO.</summary>
Public Class CierreCaja_BL

    Private Const Columnas As String = "SELECT A.IDCIERRE, A.FECHA_CIERRE, A.IDEMPRESA, A.IDSUCURSAL, S.SUCURSAL, A.CODIGO_BANCO, A.CUENTA_BANCO, P.DESCRIPCION AS CAJA, " &
        "A.IDGRUPODEPOSITO, A.CODIGO_ESTADO, E.ESTADO, A.CODIGO_BANCO_SOLES, A.CUENTA_BANCO_SOLES, A.CODIGO_MONEDA_SOLES, A.IMPORTES_SOLES, A.NUMERO_OPERACION_SOLES, " &
        "A.CODIGO_BANCO_DOLARES, A.CUENTA_BANCO_DOLARES, A.CODIGO_MONEDA_DOLARES, A.IMPORTES_DOLARES, A.NUMERO_OPERACION_DOLARES, A.FECHA_DEPOSITO, A.VENTA_EFECTIVO_SOLES, " &
        "A.VENTA_EFECTIVO_DOLARES, A.VENTA_NOEFECTIVO_TARJETAS, A.VENTA_NOEFECTIVO_OTROS, A.FONDO_CAJA, A.SALDO_CAJA_CHICA, A.OBSERVACION, A.TIPO_CAMBIO_COMERCIAL, " &
        "A.IMPORTE_SOLES, A.IMPORTE_DOLARES, A.MAQUINA_CREACION, A.USUARIO_CREACION, A.FECHA_CREACION, A.NUMERO_OPERACION_SOLES AS NRO_OP_SOLES, " &
        "A.NUMERO_OPERACION_DOLARES AS NRO_OP_DOLARES, A.VENTA_EFECTIVO_SOLES + A.VENTA_NOEFECTIVO_TARJETAS + A.VENTA_NOEFECTIVO_OTROS AS TOTAL_VENTA, " &
        "A.VENTA_EFECTIVO_SOLES + A.FONDO_CAJA + A.SALDO_CAJA_CHICA AS TOTAL_CAJA, CASE WHEN A.IDGRUPODEPOSITO IS NULL THEN 'DEPOSITO PENDIENTE' ELSE 'DEPOSITADO' END AS ESTADO_TIENDA " &
        "FROM cierre_caja_deposito A " &
        "LEFT JOIN m_sucursales S ON S.idsucursal = A.IDSUCURSAL LEFT JOIN estado E ON E.codigo_estado = A.CODIGO_ESTADO " &
        "LEFT JOIN cuenta_banco_pos P ON P.codigo_banco = A.CODIGO_BANCO AND P.cuenta_banco = A.CUENTA_BANCO"

    Private Const DelDia As String = " WHERE A.FECHA_CIERRE = @f AND A.IDEMPRESA = @e AND A.IDSUCURSAL = @s AND A.CODIGO_BANCO = @b AND A.CUENTA_BANCO = @c"

    ''' <summary>Saves the closing with the day's totals (Tabla: codigo_forma_pagoventa, imp_s, imp_d ...). When Campo names IDGRUPODEPOSITO the
    ''' closing opens a deposit group of its own. False when the register's day is already closed.</summary>
    Public Shared Function Nuevo(ByVal BE As CierreCaja_BE, ByVal Tabla As DataTable, ByVal Campo As String) As Boolean
        Using l As New Datos.Lote()
            If l.Tabla(Columnas & DelDia, Dia(BE.FECHA_CIERRE, BE.IDEMPRESA, BE.IDSUCURSAL, BE.CODIGO_BANCO, BE.CUENTA_BANCO)).Rows.Count > 0 Then Return False
            Dim grupo As Object = Nothing
            If String.Equals(Campo, "IDGRUPODEPOSITO", StringComparison.OrdinalIgnoreCase) Then grupo = l.Escalar("SELECT COALESCE(MAX(idgrupodeposito), 0) + 1 FROM cierre_caja_deposito")
            Dim id = l.Insertar("INSERT INTO cierre_caja_deposito (fecha_cierre, idempresa, idsucursal, codigo_banco, cuenta_banco, idgrupodeposito, codigo_estado, codigo_banco_soles, " &
                "cuenta_banco_soles, codigo_moneda_soles, importes_soles, numero_operacion_soles, codigo_banco_dolares, cuenta_banco_dolares, codigo_moneda_dolares, importes_dolares, " &
                "numero_operacion_dolares, fecha_deposito, venta_efectivo_soles, venta_efectivo_dolares, venta_noefectivo_tarjetas, venta_noefectivo_otros, fondo_caja, saldo_caja_chica, " &
                "observacion, tipo_cambio_comercial, importe_soles, importe_dolares, maquina_creacion, usuario_creacion) VALUES (@FECHA_CIERRE, @IDEMPRESA, @IDSUCURSAL, @CODIGO_BANCO, " &
                "@CUENTA_BANCO, @grupo, COALESCE(@CODIGO_ESTADO, '15'), @CODIGO_BANCO_SOLES, @CUENTA_BANCO_SOLES, @CODIGO_MONEDA_SOLES, @IMPORTES_SOLES, @NUMERO_OPERACION_SOLES, " &
                "@CODIGO_BANCO_DOLARES, @CUENTA_BANCO_DOLARES, @CODIGO_MONEDA_DOLARES, @IMPORTES_DOLARES, @NUMERO_OPERACION_DOLARES, @FECHA_DEPOSITO, @VENTA_EFECTIVO_SOLES, " &
                "@VENTA_EFECTIVO_DOLARES, @VENTA_NOEFECTIVO_TARJETAS, @VENTA_NOEFECTIVO_OTROS, @FONDO_CAJA, @SALDO_CAJA_CHICA, @OBSERVACION, @TIPO_CAMBIO_COMERCIAL, @IMPORTE_SOLES, " &
                "@IMPORTE_DOLARES, @MAQUINA_CREACION, @USUARIO_CREACION)", Datos.DeBE(BE, "@grupo", grupo, "@FECHA_CIERRE", BE.FECHA_CIERRE.Date, "@CODIGO_ESTADO", Estado(BE)))
            If Tabla IsNot Nothing AndAlso Tabla.Columns.Contains("codigo_forma_pagoventa") Then
                Dim n = 0
                For Each r As DataRow In Tabla.Rows
                    n += 1
                    l.Ejecutar("INSERT INTO cierre_caja_deposito_detalle (idcierre, secuencia, codigo_forma_pagoventa, forma_pagoventa, imp_s, imp_d) VALUES (@id, @n, @f, @nom, @s, @d)",
                               "@id", id, "@n", n, "@f", r("codigo_forma_pagoventa"), "@nom", If(Tabla.Columns.Contains("forma_pagoventa"), r("forma_pagoventa"), Nothing),
                               "@s", Importe(r, "imp_s"), "@d", Importe(r, "imp_d"))
                Next
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Deposits the closings of the rows (FECHA_CIERRE, IDEMPRESA, IDSUCURSAL, CODIGO_BANCO, CUENTA_BANCO and the deposit's data)
    ''' together under a new deposit group, as deposited (15, the state the closing screen opens its deposit in); of a list with the SELECCION check, the rows ticked ('SI').</summary>
    Public Shared Function NuevoMasivo(ByVal Tabla As DataTable) As Boolean
        If Tabla Is Nothing OrElse Tabla.Rows.Count = 0 Then Return False
        Using l As New Datos.Lote()
            Dim grupo = l.Escalar("SELECT COALESCE(MAX(idgrupodeposito), 0) + 1 FROM cierre_caja_deposito")
            For Each r As DataRow In If(Tabla.Columns.Contains("SELECCION"), Tabla.Select("SELECCION = 'SI'"), Tabla.Select())
                Dim p As New List(Of Object)(Dia(r("FECHA_CIERRE"), r("IDEMPRESA"), r("IDSUCURSAL"), r("CODIGO_BANCO"), r("CUENTA_BANCO")))
                p.AddRange({"@g", grupo})
                For Each c In {"FECHA_DEPOSITO", "CODIGO_BANCO_SOLES", "CUENTA_BANCO_SOLES", "CODIGO_MONEDA_SOLES", "IMPORTE_SOLES", "NUMERO_OPERACION_SOLES",
                               "CODIGO_BANCO_DOLARES", "CUENTA_BANCO_DOLARES", "CODIGO_MONEDA_DOLARES", "IMPORTE_DOLARES", "NUMERO_OPERACION_DOLARES"}
                    p.AddRange({"@" & c, If(Tabla.Columns.Contains(c) AndAlso Not r.IsNull(c), r(c), Nothing)})
                Next
                If l.Ejecutar("UPDATE cierre_caja_deposito A SET idgrupodeposito = @g, codigo_estado = '15', fecha_deposito = COALESCE(@FECHA_DEPOSITO, CURRENT_TIMESTAMP), " &
                              "codigo_banco_soles = @CODIGO_BANCO_SOLES, cuenta_banco_soles = @CUENTA_BANCO_SOLES, codigo_moneda_soles = @CODIGO_MONEDA_SOLES, " &
                              "importes_soles = COALESCE(@IMPORTE_SOLES, 0), numero_operacion_soles = @NUMERO_OPERACION_SOLES, codigo_banco_dolares = @CODIGO_BANCO_DOLARES, " &
                              "cuenta_banco_dolares = @CUENTA_BANCO_DOLARES, codigo_moneda_dolares = @CODIGO_MONEDA_DOLARES, importes_dolares = COALESCE(@IMPORTE_DOLARES, 0), " &
                              "numero_operacion_dolares = @NUMERO_OPERACION_DOLARES" & DelDia & " AND A.IDGRUPODEPOSITO IS NULL", p.ToArray()) = 0 Then Return False
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Reopens the register's day: its closing is removed, so the day can be closed again.</summary>
    Public Shared Function Actualizar(ByVal Fecha_Cierre As Object, ByVal IdEmpresa As Object, ByVal IdSucursal As Object, ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object) As Boolean
        Using l As New Datos.Lote()
            Dim ids = l.Tabla("SELECT A.IDCIERRE FROM cierre_caja_deposito A" & DelDia, Dia(Fecha_Cierre, IdEmpresa, IdSucursal, Codigo_Banco, Cuenta_Banco))
            If ids.Rows.Count = 0 Then Return False
            For Each r As DataRow In ids.Rows
                Borrar(l, CInt(r(0)))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Reopens every day of the deposit group; returns the dates reopened (FECHA_CIERRE).</summary>
    Public Shared Function Actualizar2(ByVal IdGrupoDeposito As Object) As DataTable
        Using l As New Datos.Lote()
            Dim dt = l.Tabla("SELECT IDCIERRE, FECHA_CIERRE FROM cierre_caja_deposito WHERE IDGRUPODEPOSITO = @g ORDER BY FECHA_CIERRE", "@g", CInt(Val(If(IdGrupoDeposito, 0))))
            For Each r As DataRow In dt.Rows
                Borrar(l, CInt(r("IDCIERRE")))
            Next
            l.Confirmar()
            Return dt
        End Using
    End Function

    ''' <summary>Sets the deposit date of every closing of the group; returns them (FECHA_CIERRE).</summary>
    Public Shared Function CambioFechaDeposito(ByVal IdGrupoDeposito As Object, ByVal Fecha As Date) As DataTable
        Datos.Ejecutar("UPDATE cierre_caja_deposito SET FECHA_DEPOSITO = @f WHERE IDGRUPODEPOSITO = @g", "@f", Fecha, "@g", CInt(Val(If(IdGrupoDeposito, 0))))
        Return Datos.Tabla("SELECT IDCIERRE, FECHA_CIERRE, FECHA_DEPOSITO FROM cierre_caja_deposito WHERE IDGRUPODEPOSITO = @g ORDER BY FECHA_CIERRE", "@g", CInt(Val(If(IdGrupoDeposito, 0))))
    End Function

    ''' <summary>The closing of the register's day, if any: a row for each currency of its deposit (soles, dollars) with its IMPORTE,
    ''' NUMERO_OPERACION and LLAVE, the account as the deposit dialogs cut it (bank 0-2, account 4-6, currency 8-9; blank where none).</summary>
    Public Shared Function Existe(ByVal Fecha_Cierre As Object, ByVal IdEmpresa As Object, ByVal IdSucursal As Object, ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object) As DataTable
        Return Datos.Tabla(Columnas.Replace("SELECT A.IDCIERRE,", "SELECT RPAD(COALESCE(X.B, ''), 3) || '-' || RPAD(COALESCE(X.C, ''), 3) || '-' || RPAD(COALESCE(X.M, ''), 2) AS LLAVE, " &
                           "X.IMPORTE, X.NUMERO_OPERACION, A.IDCIERRE,") & " CROSS JOIN LATERAL (VALUES (A.CODIGO_BANCO_SOLES, A.CUENTA_BANCO_SOLES, A.CODIGO_MONEDA_SOLES, A.IMPORTES_SOLES, " &
                           "A.NUMERO_OPERACION_SOLES), (A.CODIGO_BANCO_DOLARES, A.CUENTA_BANCO_DOLARES, A.CODIGO_MONEDA_DOLARES, A.IMPORTES_DOLARES, A.NUMERO_OPERACION_DOLARES)) " &
                           "X (B, C, M, IMPORTE, NUMERO_OPERACION)" & DelDia, Dia(Fecha_Cierre, IdEmpresa, IdSucursal, Codigo_Banco, Cuenta_Banco))
    End Function

    ''' <summary>The same lookup, read by the closing screen for its IDGRUPODEPOSITO and CODIGO_ESTADO.</summary>
    Public Shared Function Existe2(ByVal Fecha_Cierre As Object, ByVal IdEmpresa As Object, ByVal IdSucursal As Object, ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object) As DataTable
        Return Existe(Fecha_Cierre, IdEmpresa, IdSucursal, Codigo_Banco, Cuenta_Banco)
    End Function

    ''' <summary>The closings between the dates; Filtro is given SQL over alias A.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla(Columnas & " WHERE A.FECHA_CIERRE BETWEEN @d AND @h" & Datos.Filtro(Filtro) & " ORDER BY A.FECHA_CIERRE, A.CUENTA_BANCO",
                           "@d", CDate(Desde).Date, "@h", CDate(Hasta).Date)
    End Function

    ''' <summary>The closings between the dates not yet deposited, with their cash to deposit and SELECCION unticked ('NO', as the deposit's
    ''' check column reads it); Filtro is given SQL over alias B.</summary>
    Public Shared Function Listar_Fechas_a_Depositar(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT B.IDCIERRE, ROW_NUMBER() OVER (ORDER BY B.FECHA_CIERRE) AS IDSECUENCIA, 'NO' AS SELECCION, B.FECHA_CIERRE, B.IDEMPRESA, B.IDSUCURSAL, B.CODIGO_BANCO, B.CUENTA_BANCO, B.CODIGO_ESTADO, B.VENTA_EFECTIVO_SOLES AS IMPORTE_SOLES, " &
                           "B.VENTA_EFECTIVO_DOLARES AS IMPORTE_DOLARES, B.FECHA_DEPOSITO, B.CODIGO_BANCO_SOLES, B.CUENTA_BANCO_SOLES, B.CODIGO_MONEDA_SOLES, B.NUMERO_OPERACION_SOLES, " &
                           "B.CODIGO_BANCO_DOLARES, B.CUENTA_BANCO_DOLARES, B.CODIGO_MONEDA_DOLARES, B.NUMERO_OPERACION_DOLARES FROM cierre_caja_deposito B " &
                           "WHERE B.IDGRUPODEPOSITO IS NULL AND B.FECHA_CIERRE BETWEEN @d AND @h" & Datos.Filtro(Filtro) & " ORDER BY B.FECHA_CIERRE",
                           "@d", CDate(Desde).Date, "@h", CDate(Hasta).Date)
    End Function

    ''' <summary>True when, on the branch's day, some valid register (POS) sale's payments do not add up to its total (the closing is refused then); a credit
    ''' note is no sale paid (it is spent later as a payment form, 004).</summary>
    Public Shared Function Valida_Movimientos(ByVal IdSucursal As Integer, ByVal Fecha As Object) As Boolean
        Dim dia = CDate(Fecha).Date
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM cabecera_documento c WHERE c.idsucursal = @s AND c.fecha_documento >= @d AND c.fecha_documento < @h AND c.codigo_estado <> '05' " &
                                  "AND c.flag_venta_credito <> 'S' AND c.flag_pos = 'S' AND COALESCE(c.flag_notacredito, 'N') <> 'S' AND ABS(c.importe_total - COALESCE((SELECT SUM(m.importe_total) FROM movimiento_caja_venta m " &
                                  "WHERE m.idtransaccion = c.idtransaccion), 0)) >= 0.01", "@s", IdSucursal, "@d", dia, "@h", dia.AddDays(1))) > 0
    End Function

    Private Shared Function Dia(Fecha As Object, IdEmpresa As Object, IdSucursal As Object, Codigo_Banco As Object, Cuenta_Banco As Object) As Object()
        Return {"@f", CDate(Fecha).Date, "@e", CInt(Val(If(IdEmpresa, 0))), "@s", CInt(Val(If(IdSucursal, 0))), "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, ""))}
    End Function

    ''' <summary>The state the screen gives the closing (CODIGO_ESTADO, when the entity has it).</summary>
    Private Shared Function Estado(BE As CierreCaja_BE) As Object
        Dim pr = BE.GetType().GetProperty("CODIGO_ESTADO", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Return If(pr Is Nothing, Nothing, pr.GetValue(BE, Nothing))
    End Function

    Private Shared Function Importe(r As DataRow, c As String) As Decimal
        If Not r.Table.Columns.Contains(c) OrElse r.IsNull(c) Then Return 0
        Return CDec(r(c))
    End Function

    Private Shared Sub Borrar(l As Datos.Lote, id As Integer)
        l.Ejecutar("DELETE FROM cierre_caja_deposito_detalle WHERE idcierre = @id", "@id", id)
        l.Ejecutar("DELETE FROM cierre_caja_deposito WHERE idcierre = @id", "@id", id)
    End Sub

End Class
