Imports Mantenimientos.Win

''' <summary>Screens of other credentials (issue 52): the product editors that Man_Producto's NuevoProducto opens for
''' Demo, Textil and Elrerix.</summary>
Public Class PantallasOtrasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ProductoAviosEditGrabaElAvioConSuCodigo()
        Dim cod = "AVI" & (DateTime.Now.Ticks Mod 100000).ToString()
        Try
            Using pantalla As New ProductoAviosEdit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Ctl(pantalla, "txtGenerico").EditValue = cod
                Ctl(pantalla, "txtDescripcion").EditValue = "BOTON METALICO"
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal("BOTON METALICO", Ejecutar("SELECT producto FROM producto WHERE codigo_producto = @c", "@c", cod))
        Finally
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

    <Fact>
    Public Sub ProductoTelasEditGrabaLaTelaConSusColores()
        Dim cod As String = Nothing
        Try
            Using pantalla As New ProductoTelasEdit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Ctl(pantalla, "cbCategoria").EditValue = 3
                Ctl(pantalla, "cbLinea").EditValue = 1
                Ctl(pantalla, "cbSubLinea").EditValue = 1
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "cbMarca").EditValue = 1
                Ctl(pantalla, "cboTemporada").Codigo = "8"
                Ctl(pantalla, "cboCaracteristicasColorTelas").Codigo = "2802"
                Dim colores As DataTable = Ctl(pantalla, "GridControl1").DataSource
                colores.Select("item = 'BLANCO'")(0)("ok") = True
                colores.Select("item = 'NEGRO'")(0)("ok") = True
                pantalla.generico()
                cod = Ctl(pantalla, "txtGenerico").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM producto WHERE codigo_padre = @c AND codigo_producto <> @c", "@c", cod)))
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM producto_caracteristica x JOIN producto p ON p.codigo_producto = x.codigo_producto WHERE p.codigo_padre = @c AND x.iditem = 280202", "@c", cod)))
        Finally
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto IN (SELECT codigo_producto FROM producto WHERE codigo_padre = @c OR codigo_producto = @c)", "@c", If(cod, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_padre = @c OR codigo_producto = @c", "@c", If(cod, ""))
        End Try
    End Sub

    <Fact>
    Public Sub ProductoTerminadoEditGrabaElProducto()
        Dim cod As String = Nothing
        Try
            Using pantalla As New ProductoTerminadoEdit
                pantalla.Show()
                Ctl(pantalla, "cboTemporada").Codigo = "8"
                Ctl(pantalla, "cbMarca").EditValue = 1
                Ctl(pantalla, "cbCategoria").EditValue = 1
                Ctl(pantalla, "cbLinea").EditValue = 2
                Ctl(pantalla, "cbSubLinea").EditValue = 1
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "cboTipoProducto").EditValue = 1
                Ctl(pantalla, "txtNombreProducto").EditValue = "POLO PRUEBA"
                If CStr(Ctl(pantalla, "txtSecuencia").EditValue) = "" Then Ctl(pantalla, "txtSecuencia").EditValue = "01"
                cod = Ctl(pantalla, "txtPadre").EditValue & Ctl(pantalla, "txtSecuencia").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal(1405, CInt(Ejecutar("SELECT iditem FROM producto_caracteristica WHERE codigo_producto = @c AND idcaracteristica = 30", "@c", cod)))
        Finally
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", If(cod, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", If(cod, ""))
        End Try
    End Sub

    <Fact>
    Public Sub GeneraDocMasivosListaElPedidoAprobadoYGeneraSuFactura()
        Dim BL As New TelviZo.BusinessLogic.Pedidos_BL
        Dim ped As New Pedidos_BE With {.IDPERSONA = 3, .IDALMACEN = 1, .IDSUCURSAL = 1, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IMPORTE_NETO = 100, .IMPORTE_IMPUESTO = 18, .IMPORTE_TOTAL = 118,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118}})}
        Assert.True(BL.nuevo(ped))
        BL.envioAprobacion(ped.IDPEDIDO, "VENTAS")
        Assert.True(BL.aprobarPedido(ped.IDPEDIDO, BL.traerPedidoPorId(ped.IDPEDIDO).IDAUDITORIA))
        Using pantalla As New GeneraDocMasivos
            pantalla.Show()
            Ctl(pantalla, "btnBuscar").PerformClick()
            Dim gv = Ctl(pantalla, "gvPrincipal"), limite = Now.AddSeconds(30)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop Until Ctl(pantalla, "btnNuevo").Enabled OrElse Now > limite
            Dim fila = Enumerable.Range(0, gv.RowCount).First(Function(i) CInt(gv.GetRowCellValue(i, "idpedido")) = ped.IDPEDIDO)
            gv.FocusedRowHandle = fila
            pantalla.verDetalle()
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop Until Ctl(pantalla, "gcPrincipal").Enabled OrElse Now > limite
            Ctl(pantalla, "busDocumento").Codigo = "001"
            pantalla.Grabar_Venta()
        End Using
        Assert.Equal("001", Ejecutar("SELECT MAX(c.codigo_documento) FROM detalle_documento d JOIN cabecera_documento c ON c.idtransaccion = d.idtransaccion WHERE d.idpedido = @p", "@p", ped.IDPEDIDO))
    End Sub

End Class
