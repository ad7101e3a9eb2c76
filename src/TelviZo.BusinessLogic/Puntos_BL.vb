''' <summary>Loyalty cards (puntos_tarjeta) and their points (puntos_movimiento: tipo 1 earned on a sale, 2 spent on it, 3 returned or
''' withdrawn by a credit note); points expire after the months of parametros_puntos.</summary>
Public Class Puntos_BL

    Private Const Saldo As String = "SELECT t.idtarjeta, t.numero_tarjeta, t.idpersona, t.dni, t.nombre, t.idtipotarjeta, " &
        "COALESCE(SUM(CASE WHEN m.puntos > 0 THEN m.puntos END), 0) AS ""Puntos Ganados"", COALESCE(-SUM(CASE WHEN m.puntos < 0 THEN m.puntos END), 0) AS ""Puntos Utilizados"", " &
        "COALESCE(SUM(m.puntos), 0) AS ""Puntos Disponibles"", COALESCE(SUM(m.puntos), 0) AS puntos_disponibles, MAX(m.fecha_vencimiento) AS ""Fecha Vencimiento"" " &
        "FROM puntos_tarjeta t LEFT JOIN puntos_movimiento m ON m.idtarjeta = t.idtarjeta AND (m.fecha_vencimiento IS NULL OR m.fecha_vencimiento >= @hoy) "

    ''' <summary>The card's balance: by card (Tipo "T": its id or number) or by the holder's DNI.</summary>
    Public Function saldoPorTarjeta(ByVal Tarjeta As Object, ByVal Tipo As Object) As DataTable
        Return Datos.Tabla(Saldo & "WHERE " & Donde(Tipo) & " AND t.codigo_estado = '01' GROUP BY t.idtarjeta, t.numero_tarjeta, t.idpersona, t.dni, t.nombre, t.idtipotarjeta",
                           "@hoy", Today, "@v", CStr(If(Tarjeta, "")).Trim())
    End Function

    ''' <summary>The card's movements, each with its document.</summary>
    Public Function movimientosPorTarjeta(ByVal Tarjeta As Object, ByVal Tipo As Object) As DataTable
        Return Datos.Tabla("SELECT m.idmovimiento, m.fecha AS ""Fecha"", m.documento AS ""Documento"", COALESCE(mo.abreviado, 'S/') AS ""Moneda"", COALESCE(c.importe_total, m.importe) AS ""Importe Documento"", " &
                           "m.puntos AS ""Total Puntos"", s.sucursal AS ""Punto Emisión"", m.fecha_vencimiento AS ""Fecha Vencimiento"", m.tipo, m.idtransaccion FROM puntos_movimiento m " &
                           "INNER JOIN puntos_tarjeta t ON t.idtarjeta = m.idtarjeta LEFT JOIN cabecera_documento c ON c.idtransaccion = m.idtransaccion " &
                           "LEFT JOIN moneda mo ON mo.codigo_moneda = c.codigo_moneda LEFT JOIN m_sucursales s ON s.idsucursal = m.idsucursal WHERE " & Donde(Tipo) &
                           " ORDER BY m.fecha, m.idmovimiento", "@v", CStr(If(Tarjeta, "")).Trim())
    End Function

    ''' <summary>The active card of the person (0 when none).</summary>
    Public Function buscarTarjetaPorIDPersona(ByVal IdPersona As Object) As Integer
        Return CInt(If(Datos.Escalar("SELECT MIN(idtarjeta) FROM puntos_tarjeta WHERE idpersona = @p AND codigo_estado = '01'", "@p", CInt(Val(If(IdPersona, 0)))), 0))
    End Function

    ''' <summary>The discount of the card's kind (porc_descuento, flag_dscto_primera_compra).</summary>
    Public Function buscarPorcDsctoporTarjeta(ByVal IdTarjeta As Object) As DataTable
        Return Datos.Tabla("SELECT t.idtarjeta, k.idtipotarjeta, k.nombre, k.porc_descuento, k.flag_dscto_primera_compra FROM puntos_tarjeta t " &
                           "INNER JOIN tarjeta_tipo k ON k.idtipotarjeta = t.idtipotarjeta WHERE t.idtarjeta = @id", "@id", CInt(Val(If(IdTarjeta, 0))))
    End Function

    ''' <summary>Issues a new card (PuntosChicGaldabex_edit); returns its id, 0 when the number is already taken.</summary>
    Public Function nuevaTarjeta(ByVal Numero As Object, ByVal Dni As Object, ByVal Nombre As Object, ByVal IdTipoTarjeta As Object) As Integer
        Dim numero_tarjeta = CStr(If(Numero, "")).Trim()
        If CInt(Datos.Escalar("SELECT COUNT(*) FROM puntos_tarjeta WHERE numero_tarjeta = @n", "@n", numero_tarjeta)) > 0 Then Return 0
        Dim idpersona = Datos.Escalar("SELECT MIN(idpersona) FROM persona WHERE numero_identidad = @d", "@d", CStr(If(Dni, "")).Trim())
        Return Datos.Insertar("INSERT INTO puntos_tarjeta (numero_tarjeta, idpersona, idtipotarjeta, dni, nombre, idempresa, idauditoria) VALUES (@n, @p, @t, @d, @nom, @e, @a)",
                              "@n", numero_tarjeta, "@p", If(idpersona, 0), "@t", CInt(Val(If(IdTipoTarjeta, 1))), "@d", CStr(If(Dni, "")).Trim(),
                              "@nom", CStr(If(Nombre, "")).Trim(), "@e", Datos.IdEmpresa(), "@a", Datos.Auditar(0, "CREACION"))
    End Function

    Public Function cuentaMovimientosPorTarjeta(ByVal IdTarjeta As Object) As Integer
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM puntos_movimiento WHERE idtarjeta = @id", "@id", CInt(Val(If(IdTarjeta, 0)))))
    End Function

    ''' <summary>A credit note's points on the customer's card: Factor 2 gives back the points (BE.Puntos_consumidos) the sale spent,
    ''' -1 withdraws the points it earned.</summary>
    Public Sub nuevoMovimiento(ByVal BE As DocumentoVenta_BE, ByVal Factor As Integer, ByVal Porcentaje As Object)
        Dim idtarjeta = buscarTarjetaPorIDPersona(BE.Idpersona)
        If idtarjeta = 0 OrElse BE.Puntos_consumidos = 0 Then Return
        Using l As New Datos.Lote()
            Mover(l, idtarjeta, BE.Idtransaccion, 3, If(Factor < 0, -1D, 1D) * Math.Abs(BE.Puntos_consumidos), BE.Importe_Total, Val(If(Porcentaje, 0)), BE.Documento)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Points earned and spent per card and document; Filtro is given SQL over the columns listed, as alias e.</summary>
    Public Function analisisPuntos(ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT t.numero_tarjeta AS nro_tarjeta, t.nombre, m.fecha, EXTRACT(YEAR FROM m.fecha) AS anio, EXTRACT(MONTH FROM m.fecha) AS mes, " &
                           "m.documento, COALESCE(c.importe_total, m.importe) AS importe_documento, m.importe AS importe_venta, mo.abreviado AS moneda, s.sucursal AS punto_emision, " &
                           "CASE WHEN m.puntos > 0 THEN m.puntos ELSE 0 END AS puntos_ganados, m.puntos AS total_puntos, c.codigo_estado, CAST(c.fecha_documento AS date) AS fecha_documento FROM puntos_movimiento m " &
                           "INNER JOIN puntos_tarjeta t ON t.idtarjeta = m.idtarjeta LEFT JOIN cabecera_documento c ON c.idtransaccion = m.idtransaccion " &
                           "LEFT JOIN moneda mo ON mo.codigo_moneda = c.codigo_moneda LEFT JOIN m_sucursales s ON s.idsucursal = m.idsucursal) e WHERE 1 = 1" & Datos.Filtro(Filtro) &
                           " ORDER BY e.fecha")
    End Function

    ''' <summary>Cards with a balance of points and the next date their earned points expire (vence; the screen asks for those due within N days); Filtro is given SQL over the columns listed, as alias a.</summary>
    Public Function puntosVencidos(ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT t.idtarjeta, t.nombre AS auxiliar, 'DNI' AS tipo_documento, t.dni, p.email1, s.sucursal AS punto_emision, " &
                           "MIN(CASE WHEN m.fecha_vencimiento >= @hoy THEN m.fecha_vencimiento END) AS vence, SUM(m.puntos) AS punto_disponibles FROM puntos_movimiento m INNER JOIN puntos_tarjeta t ON t.idtarjeta = m.idtarjeta " &
                           "LEFT JOIN persona p ON p.idpersona = t.idpersona LEFT JOIN m_sucursales s ON s.idsucursal = m.idsucursal " &
                           "GROUP BY t.idtarjeta, t.nombre, t.dni, p.email1, s.sucursal HAVING SUM(m.puntos) > 0) a WHERE 1 = 1" & Datos.Filtro(Filtro), "@hoy", Today)
    End Function

    ''' <summary>One points movement of the card; spending more than its balance fails.</summary>
    Friend Shared Sub Mover(l As Datos.Lote, IdTarjeta As Integer, Idtransaccion As Integer, Tipo As Integer, Puntos As Decimal, Importe As Decimal, Porcentaje As Double, Documento As String)
        If Puntos < 0 AndAlso Tipo = 2 Then
            Dim disponible = CDec(l.Escalar("SELECT COALESCE(SUM(puntos), 0) FROM puntos_movimiento WHERE idtarjeta = @t AND (fecha_vencimiento IS NULL OR fecha_vencimiento >= @hoy)",
                                            "@t", IdTarjeta, "@hoy", Today))
            If disponible + Puntos < 0 Then Throw New InvalidOperationException("La tarjeta no tiene puntos suficientes (" & disponible & ").")
        End If
        Dim meses = CInt(If(l.Escalar("SELECT MAX(meses_vigencia) FROM parametros_puntos"), 12))
        l.Ejecutar("INSERT INTO puntos_movimiento (idtarjeta, idtransaccion, tipo, puntos, importe, porcentaje, fecha_vencimiento, idsucursal, documento, usuario) " &
                   "VALUES (@t, @id, @tipo, @p, @i, @pc, @vence, @suc, @doc, @u)", "@t", IdTarjeta, "@id", Idtransaccion, "@tipo", Tipo, "@p", Puntos, "@i", Importe,
                   "@pc", Porcentaje, "@vence", Today.AddMonths(meses), "@suc", Datos.IdSucursal(), "@doc", Documento, "@u", Datos.Usuario())
    End Sub

    Private Shared Function Donde(Tipo As Object) As String
        If CStr(If(Tipo, "T")) = "T" Then Return "(CAST(t.idtarjeta AS varchar(20)) = @v OR t.numero_tarjeta = @v)"
        Return "t.dni = @v"
    End Function

End Class
