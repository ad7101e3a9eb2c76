' Runs three caller paths against the database: saving a new order through Pedidos_BL, resolving a
' delivery place's ubigeo in PedidosEdit, and choosing a cash register on
' Man_Caja_Registradora_CB. Every test instance first calls Entorno.Iniciar. Tests that insert
' rows or change app settings undo them in Finally blocks, so the cleanup runs even when an
' assertion fails.
Imports System.Configuration
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>The order's save and ubigeo (PedidosEdit) and the cash register choice of the POS, as their callers run them.</summary>
Public Class PantallasR3aTests

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so the environment is set up again before every
    ''' test.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub PedidoNuevoQuedaParaLaColaDePedidos()
        Dim BE As New Pedidos_BE With {.IDPERSONA = 15, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "01", .IDPEDIDO_TIPO = 1, .UBIGEO_TORBETOR = "150131",
                                       .Detalles = New List(Of Pedidos_BE.DetalleBE) From {New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "2000100001", .CANTIDAD = 3, .PRECIO_UNITARIO = 149, .CODIGO_ESTADO = "01"}}}
        ' The cleanup reads BE.IDPEDIDO, so the test relies on nuevo writing the new order's id
        ' back into BE.
        Try
            Assert.True(New Pedidos_BL().nuevo(BE))
            ' PedidosEdit.guardar publishes General.ListaDetMQ_Pedido once the order is saved.
            Assert.Same(BE, General.ListaDetMQ_Pedido)
        Finally
            ' The detail and movement rows go before the order row, so no row is left that refers
            ' to a removed order.
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido_movimiento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    <Fact>
    Public Sub PedidoTomaElUbigeoDelLugarDeEntrega()
        Using pantalla As New PedidosEdit
            ' A delivery place "local-ubigeo-agency" holds the real ubigeo code (SAN ISIDRO).
            pantalla.BuscarValores("1-150131-1")
            ' Setting Codigo is expected to fill Descripcion from the ubigeo list that
            ' BuscarValores loaded.
            Dim ubigeo = Ctl(pantalla, "cboUbigeo")
            ubigeo.Codigo = "150131"
            Assert.Equal("SAN ISIDRO", ubigeo.Descripcion)
        End Using
    End Sub

    <Fact>
    Public Sub CajaRegistradoraSeEligeConCajasSinPc()
        ' Only the last three digits of Ticks are used. For example, Ticks ending in ...12345
        ' gives 345, so the account is "R345".
        Dim cuenta = "R" & (Now.Ticks Mod 1000).ToString
        Dim claves = {"codigo_banco", "cuenta_banco", "serie_documento", "observacion_documentos", "serie_impresora_pos", "flag_touch_panel", "puerto_impresion_pos"}
        ' The settings are copied before the screen runs, so the Finally block can put them back.
        Dim antes = claves.Select(Function(k) ConfigurationManager.AppSettings(k)).ToArray()
        Ejecutar("INSERT INTO cuenta_banco_pos (codigo_banco, cuenta_banco, descripcion, flag_pos) VALUES ('00', @c, 'SIN PC', 'S')", "@c", cuenta)
        Try
            Using pantalla As New Man_Caja_Registradora_CB
                pantalla.Show()
                pantalla.Aceptar()
                Assert.Equal("1", pantalla.Tag)
            End Using
        Finally
            Ejecutar("DELETE FROM cuenta_banco_pos WHERE codigo_banco = '00' AND cuenta_banco = @c", "@c", cuenta)
            For i = 0 To claves.Length - 1
                ' Only keys that had a value before are restored. A key that was Nothing keeps
                ' whatever the screen set.
                If antes(i) IsNot Nothing Then ConfigurationManager.AppSettings.Set(claves(i), antes(i))
            Next
        End Try
    End Sub

End Class
