''' <summary>The audit trail: every audited record keeps an idauditoria whose movements (who, when, from which machine,
''' what) are rows of auditoria_movimiento.</summary>
Public Class Auditoria_BL

    ''' <summary>
    ''' Every movement list below starts from this column list and appends its own JOIN and WHERE
    ''' after the trailing space, so that space must stay; each list orders by secuencia so the
    ''' movements come in the order they were recorded.
    ''' </summary>
    Private Const Movimientos As String = "SELECT m.idauditoria, m.secuencia, m.fecha, m.estado, m.usuario, m.maquina, m.glosa, m.version FROM auditoria_movimiento m "

    Public Shared Function Listar_Todos_Movimientos(ByVal IdAuditoria As Object) As DataTable
        ' A null IdAuditoria becomes 0, and Val reads only the leading number, so "15x" gives 15
        ' and text with no number gives 0.
        Return Datos.Tabla(Movimientos & "WHERE m.idauditoria = @id ORDER BY m.secuencia", "@id", CInt(Val(If(IdAuditoria, 0))))
    End Function

    Public Shared Function Listar_Todos_Movimientos_IdKardex(ByVal IdKardex As Object) As DataTable
        ' Reaches the movements through the kardex row's idauditoria; the inner join returns no
        ' rows when that kardex id does not exist.
        Return Datos.Tabla(Movimientos & "INNER JOIN kardex k ON k.idauditoria = m.idauditoria WHERE k.idkardex = @id ORDER BY m.secuencia", "@id", CInt(Val(If(IdKardex, 0))))
    End Function

    Public Shared Function Listar_Todos_Movimientos_IdTransaccion(ByVal IdTransaccion As Object) As DataTable
        ' Same path, but through the document header found by idtransaccion.
        Return Datos.Tabla(Movimientos & "INNER JOIN cabecera_documento c ON c.idauditoria = m.idauditoria WHERE c.idtransaccion = @id ORDER BY m.secuencia",
                           "@id", CInt(Val(If(IdTransaccion, 0))))
    End Function

    Public Shared Function Listar_Todos_Movimientos_Gift_Card(ByVal Gift_Card As Integer) As DataTable
        ' The gift card number is already an Integer, so it goes to the query with no Val
        ' conversion.
        Return Datos.Tabla(Movimientos & "INNER JOIN gift_card g ON g.idauditoria = m.idauditoria WHERE g.gift_card = @id ORDER BY m.secuencia", "@id", Gift_Card)
    End Function

    ''' <summary>The warehouse documents of the day with their first and last audit movement (documento, fecha, glosa,
    ''' fecha_auditoria_min, fecha_auditoria_max).</summary>
    Public Function Listar_Corte_Inventario(ByVal IdEmpresa As Object, ByVal IdAlmacen As Object, ByVal Fecha As Object) As DataTable
        ' A null Fecha means today, and .Date drops the time so the range below covers the whole
        ' day.
        Dim dia = CDate(If(Fecha, Now)).Date
        ' The half-open range runs from dia up to, but not including, dia+1, so a Fecha at 15:30
        ' still brings everything from 00:00 that day. LEFT JOIN keeps documents with no
        ' movements, whose min and max come out null. A document with series 1 and number 250
        ' shows as "1-250".
        Return Datos.Tabla("SELECT CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS documento, k.fecha, k.glosa, " &
            "MIN(m.fecha) AS fecha_auditoria_min, MAX(m.fecha) AS fecha_auditoria_max FROM kardex k LEFT JOIN auditoria_movimiento m ON m.idauditoria = k.idauditoria " &
            "WHERE k.idempresa = @e AND k.idalmacen = @a AND k.fecha >= @desde AND k.fecha < @hasta GROUP BY k.numero_serie, k.numero_documento, k.fecha, k.glosa ORDER BY k.fecha",
            "@e", CInt(Val(If(IdEmpresa, 0))), "@a", CInt(Val(If(IdAlmacen, 0))), "@desde", dia, "@hasta", dia.AddDays(1))
    End Function

End Class
