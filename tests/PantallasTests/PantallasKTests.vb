Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Invoicing dispatch guides (FacturarGuias) and the company filter of FacturarPedidosLinio (part K).</summary>
Public Class PantallasKTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub FacturarGuiasFacturaElSaldoDeLaGuiaMarcada()
        Dim id = CInt(Now.Ticks Mod 100000000) + 800000000
        Ejecutar("INSERT INTO kardex (idkardex, idalmacen, codigo_documento, numero_serie, numero_documento, fecha, tipo_movimiento, idpersona, codigo_estado) " &
                 "VALUES (@k, 1, '005', 1, 78, @f, 'S', 1, '01')", "@k", id, "@f", Now)
        Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad, cantidad_facturada, precio_venta) VALUES (@k, 1, '1000100001', '01', 10, 4, 50)", "@k", id)
        Dim idt As Object = Nothing
        Dim antes = CInt(Ejecutar("SELECT COALESCE(MAX(idtransaccion), 0) FROM cabecera_documento"))
        Try
            Using pantalla As New FacturarGuias
                pantalla.Show()
                Dim tb = Kardex_BL.salidasPorFacturar(0, "a.idkardex = " & id)
                tb.Columns.Add("ok", GetType(Boolean))
                tb.Rows(0)("ok") = False
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                Ctl(pantalla, "gvPrincipal").SetRowCellValue(0, "ok", True)
                Ctl(pantalla, "busCliente").Codigo = "1"
                Ctl(pantalla, "busDocumento").Codigo = "001"
                Ctl(pantalla, "cbFormaPago").EditValue = "001"
                Ctl(pantalla, "cbMoneda").EditValue = "01"
                Ctl(pantalla, "txtTipoCambio").EditValue = 3.5D
                Ctl(pantalla, "deFechaVencimiento").EditValue = Now
                pantalla.Grabar_Venta()
                idt = Ejecutar("SELECT idtransaccion FROM cabecera_documento WHERE idtransaccion > @a AND idpersona = 1 AND codigo_documento = '001'", "@a", antes)
            End Using
            Assert.NotNull(idt)
            ' Ten sent, four invoiced before: the invoice takes the six left, and the guide has none left.
            Assert.Equal(6D, CDec(Ejecutar("SELECT cantidad FROM detalle_documento WHERE idtransaccion = @t AND codigo_producto = '1000100001'", "@t", idt)))
            Assert.Equal(10D, CDec(Ejecutar("SELECT cantidad_facturada FROM detalle_kardex WHERE idkardex = @k", "@k", id)))
            ' The invoice takes its series' number, so the next invoice is offered the one after it.
            Assert.Equal(CInt(Ejecutar("SELECT numero_documento FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)),
                         CInt(Ejecutar("SELECT s.numero_actual FROM documento_serie s JOIN cabecera_documento c ON c.codigo_documento = s.codigo_documento AND c.numero_serie = s.numero_serie WHERE c.idtransaccion = @t", "@t", idt)))
        Finally
            If idt IsNot Nothing Then
                Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue = 'DOCUMENTO_VENTA' AND IDORDER = @t", "@t", CStr(idt))
            End If
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", id)
            Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", id)
        End Try
    End Sub

    <Fact>
    Public Sub FacturarPedidosLinioMuestraSoloLasLineasDeLaEmpresa()
        Using pantalla As New FacturarPedidosLinio
            pantalla.Show()
            Dim det As New DataTable
            det.Columns.Add("idempresa", GetType(Integer))
            det.Columns.Add("codigo_producto", GetType(String))
            det.Rows.Add(1, "A")
            det.Rows.Add(2, "B")
            ' The company is chosen before the order's lines arrive.
            Ctl(pantalla, "cboEmpresas").EditValue = 2
            Ctl(pantalla, "gcDetalle").DataSource = det
            Assert.Equal(1, CInt(Ctl(pantalla, "gvDetalle").RowCount))
            Assert.Equal("B", Ctl(pantalla, "gvDetalle").GetRowCellValue(0, "codigo_producto"))
        End Using
    End Sub

End Class
