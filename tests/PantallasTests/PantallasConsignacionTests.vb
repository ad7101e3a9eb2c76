Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Comercial > Partes de Salida (consignaciones): a new consignment (ConsignacionEdit) takes a priced line from
''' the line dialog (Tran_Documento_Venta_No_Registrado) and Grabar writes it with its amounts.</summary>
Public Class PantallasConsignacionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Consignacion_nueva_con_una_linea_se_graba()
        Dim glosa = "CONSIGNACION " & Now.Ticks
        ' The line dialog and the confirmation are modal: each is answered as a user does when it shows.
        Dim responder As EventHandler = Sub(s, e)
                                            For Each f In Application.OpenForms.OfType(Of Tran_Documento_Venta_No_Registrado).Where(Function(x) x.Visible).ToList()
                                                Ctl(f, "busGeneral").Codigo = "1000100001"
                                                Ctl(f, "txtCantidad").EditValue = 2D
                                                Ctl(f, "btnGrabar").PerformClick()
                                            Next
                                            For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                                f.Aceptar(True)
                                            Next
                                        End Sub
        ' The line dialog refuses a product with no stock in the warehouse (almacen_saldo): the test brings its own, whatever other tests left.
        Ejecutar("INSERT INTO almacen_saldo (idalmacen, codigo_producto, saldo) VALUES (1, '1000100001', 0) ON CONFLICT DO NOTHING")
        Dim antes = CDec(Ejecutar("SELECT saldo FROM almacen_saldo WHERE idalmacen = 1 AND codigo_producto = '1000100001'"))
        Ejecutar("UPDATE almacen_saldo SET saldo = 1000 WHERE idalmacen = 1 AND codigo_producto = '1000100001'")
        Try
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, responder
                t.Start()
                ' As consignaciones.Nuevo opens it.
                Using pantalla As New ConsignacionEdit With {.Codigo_documento = "008", .Flag_consignacion = "S"}
                    pantalla.Show()
                    Ctl(pantalla, "busCliente").Codigo = "15"
                    Ctl(pantalla, "txtObs").EditValue = glosa
                    Ctl(pantalla, "btnNuevo").PerformClick()
                    Ctl(pantalla, "btnGrabar").PerformClick()
                End Using
            End Using
            Dim id = CInt(Ejecutar("SELECT idkardex FROM kardex WHERE glosa = @g AND flag_consignacion = 'S' AND codigo_documento = '008'", "@g", glosa))
            Assert.Equal(2D, CDec(Ejecutar("SELECT cantidad FROM detalle_kardex WHERE idkardex = @id AND codigo_producto = '1000100001'", "@id", id)))
            Assert.True(CDec(Ejecutar("SELECT importe_impuesto FROM detalle_kardex WHERE idkardex = @id", "@id", id)) > 0D)
            Assert.Equal(0D, CDec(Ejecutar("SELECT importe_total - importe_subtotal - importe_impuesto FROM detalle_kardex WHERE idkardex = @id", "@id", id)))
        Finally
            Ejecutar("UPDATE almacen_saldo SET saldo = @s WHERE idalmacen = 1 AND codigo_producto = '1000100001'", "@s", antes)
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE glosa = @g)", "@g", glosa)
            Ejecutar("DELETE FROM kardex WHERE glosa = @g", "@g", glosa)
        End Try
    End Sub

End Class
