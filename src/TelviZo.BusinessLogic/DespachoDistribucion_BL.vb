''' <summary>The monthly indicators of reception, reverse logistics and dispatch (DespachoDistribucion screens): each LlenarN
''' is the figure of one row of the board for the period, taken from the stock movements (kardex, detalle_kardex) and the
''' distribution orders.</summary>
Public Class DespachoDistribucion_BL

    ''' <summary>Units received from purchases and production (entries that are not returns).</summary>
    Public Function Llenar1(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("SUM(d.cantidad)", "k.tipo_movimiento = 'E' AND COALESCE(k.idkardex_referencia, 0) = 0 AND COALESCE(k.idkardex_origen, 0) = 0 AND NOT " & NotaCredito, FechaIni, FechaFin)
    End Function

    ''' <summary>Units returned by customers (the entries of their credit notes).</summary>
    Public Function Llenar2(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("SUM(d.cantidad)", Devolucion, FechaIni, FechaFin)
    End Function

    ''' <summary>Number of those returns.</summary>
    Public Function Llenar3(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("COUNT(DISTINCT k.idkardex)", Devolucion, FechaIni, FechaFin)
    End Function

    ''' <summary>Returned units put back into stock (returns received).</summary>
    Public Function Llenar4(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("SUM(d.cantidad)", Devolucion & " AND k.flag_recepcionado = 'S'", FechaIni, FechaFin)
    End Function

    ''' <summary>Number of returns received.</summary>
    Public Function Llenar5(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("COUNT(DISTINCT k.idkardex)", Devolucion & " AND k.flag_recepcionado = 'S'", FechaIni, FechaFin)
    End Function

    ''' <summary>Units dispatched to the stores (transfers out).</summary>
    Public Function Llenar8(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("SUM(d.cantidad)", Tiendas, FechaIni, FechaFin)
    End Function

    ''' <summary>Number of those dispatches.</summary>
    Public Function Llenar9(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("COUNT(DISTINCT k.idkardex)", Tiendas, FechaIni, FechaFin)
    End Function

    ''' <summary>Units dispatched to wholesale customers on distribution orders.</summary>
    Public Function Llenar11(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("SUM(d.cantidad)", Rutas, FechaIni, FechaFin)
    End Function

    ''' <summary>Number of those dispatches.</summary>
    Public Function Llenar12(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("COUNT(DISTINCT k.idkardex)", Rutas, FechaIni, FechaFin)
    End Function

    ''' <summary>Service level in time: average days from the order to its dispatch on the route.</summary>
    Public Function Llenar13(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Suma("AVG(CAST(k.fecha AS date) - CAST(o.fecha_emision AS date))", Rutas, FechaIni, FechaFin)
    End Function

    ''' <summary>Units requested by the orders of the period.</summary>
    Public Function Llenar15(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Pedido("SUM(d.cantidad)", FechaIni, FechaFin)
    End Function

    ''' <summary>Units of those orders still open (not served).</summary>
    Public Function Llenar16(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Pedido("SUM(d.cantidad - d.cantidad_atendida)", FechaIni, FechaFin)
    End Function

    ''' <summary>Number of open orders.</summary>
    Public Function Llenar17(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Pedido("COUNT(DISTINCT CASE WHEN d.cantidad > d.cantidad_atendida THEN p.idpedido END)", FechaIni, FechaFin)
    End Function

    ''' <summary>Units projected: those requested with delivery within the period still to be served.</summary>
    Public Function Llenar19(ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return Pedido("SUM(CASE WHEN p.fecha_vencimiento <= @fin THEN d.cantidad - d.cantidad_atendida ELSE 0 END)", FechaIni, FechaFin)
    End Function

    Private Const NotaCredito As String = "EXISTS (SELECT 1 FROM cabecera_documento c WHERE c.idtransaccion = k.idtransaccion AND c.flag_notacredito = 'S')"
    Private Const Devolucion As String = "k.tipo_movimiento = 'E' AND " & NotaCredito
    Private Const Tiendas As String = "k.tipo_movimiento = 'S' AND COALESCE(k.idalmacen_destino, 0) <> 0"
    Private Const Rutas As String = "k.tipo_movimiento = 'S' AND k.iddistribucion <> 0"

    Private Shared Function Suma(ByVal Medida As String, ByVal Condicion As String, ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return CDec(Val(If(Datos.Escalar("SELECT " & Medida & " FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN orden_distribucion o ON o.iddistribucion = k.iddistribucion " &
                                         "WHERE k.codigo_estado <> '05' AND " & Condicion & " AND CAST(k.fecha AS date) BETWEEN @ini AND @fin", "@ini", FechaIni.Date, "@fin", FechaFin.Date), 0)))
    End Function

    Private Shared Function Pedido(ByVal Medida As String, ByVal FechaIni As Date, ByVal FechaFin As Date) As Decimal
        Return CDec(Val(If(Datos.Escalar("SELECT " & Medida & " FROM pedido p JOIN pedido_detalle d ON d.idpedido = p.idpedido WHERE p.codigo_estado <> '05' " &
                                         "AND CAST(p.fecha AS date) BETWEEN @ini AND @fin", "@ini", FechaIni.Date, "@fin", FechaFin.Date), 0)))
    End Function

End Class
