Imports System.IO
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Point-of-sale and distribution screens: the electronic ticket of a sale, the loan-of-assets and deposit forms.</summary>
Public Class PantallasPuntoVentaTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>The ticket of a sale made here (VentaRapidaRetail.Ticket with IsFacElectronica 1): its QR bitmap and summary value come
    ''' from the signed XML that SPM makes from the sale. The company's certificate is the stand-in stubs/Certificado makes.</summary>
    <Fact>
    Public Sub Ticket_electronico_trae_el_qr_y_el_resumen_del_xml_firmado_de_la_venta()
        Dim raiz = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        Process.Start("bash", """" & raiz & "/stubs/Certificado/crear.sh"" """ & raiz & "/src/Mantenimientos.Win/App.config""").WaitForExit()
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118)), Nothing, Nothing)
        Dim cab = TelviZo.BusinessLogic.DocumentoVenta_BL.ObtenerCabecera(id, "")
        Dim numero = "B" & Format(cab.Numero_Serie, "000") & "-" & Format(Val(cab.Numero_Documento), "0000000")
        Dim bmp = ConfigurationManager.AppSettings("PDF") & "\\" & numero & ".bmp"
        Dim ticket As New SPM.ImprimirTicket

        ticket.getSetImage(id, bmp)

        Using qr = System.Drawing.Image.FromFile(bmp.Replace("\", "/").Replace("//", "/"))
            Assert.True(qr.Width > 0)
        End Using
        Dim xml = Path.Combine(ConfigurationManager.AppSettings("XML"), ConfigurationManager.AppSettings("ruc_empresa") & "-03-B" & Format(cab.Numero_Serie, "000") & "-" & cab.Numero_Documento & ".XML")
        Dim doc As New System.Xml.XmlDocument With {.PreserveWhitespace = True}
        doc.Load(xml)
        Assert.Equal("Invoice", doc.DocumentElement.LocalName)
        Assert.Contains("118.00", doc.InnerXml)
        Dim resumen = ticket.getValorResumen(id)
        Assert.NotEqual("", resumen)
        Assert.Equal(resumen, doc.GetElementsByTagName("DigestValue", "http://www.w3.org/2000/09/xmldsig#")(0).InnerText)
    End Sub

    ''' <summary>The signed XML of a two-line sale paid partly with points (a header discount of 10.00 on 238.90, as Grabar_Documento_Venta
    ''' saves it) carries both lines, with the discount shared among them: their values add up to the header's LineExtensionAmount.</summary>
    <Fact>
    Public Sub Xml_de_venta_con_descuento_de_cabecera_lleva_sus_lineas_netas()
        Dim BE = Venta.Nueva(149, Today, "0001", Venta.Pago("001", "01", 228.9D))
        BE.Detalles.Add(New Documento_Caja_BE.DetalleBE With {.Secuencia = 2, .Codigo_Producto = Venta.Producto, .Cantidad = 1, .Precio_Unitario = 89.9D,
            .Importe_Total = 89.9D, .Importe_Impuesto = 13.71D, .Importe_SubTotal = 76.19D, .flag_inafecto = "N"})
        BE.Importe_Total = 228.9D : BE.Importe_Impuesto = 34.92D : BE.Importe_SubTotal = 193.98D : BE.Importe_ACuenta = 228.9D : BE.Importe_Descuento = 10
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Assert.NotEqual("", New SPM.ImprimirTicket().getValorResumen(id))
        Dim xml = Path.Combine(ConfigurationManager.AppSettings("XML"), ConfigurationManager.AppSettings("ruc_empresa") & "-03-B" & Format(BE.Numero_Serie, "000") & "-" & BE.Numero_Documento & ".XML")
        Dim doc As New System.Xml.XmlDocument
        doc.Load(xml)
        Dim cac = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"
        Dim lineas = doc.GetElementsByTagName("InvoiceLine", cac).Cast(Of System.Xml.XmlElement)().ToList()
        Assert.Equal(2, lineas.Count)
        Dim valor = Function(e As System.Xml.XmlElement) CDec(Val(e.GetElementsByTagName("LineExtensionAmount", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")(0).InnerText))
        Assert.Equal(193.98D, valor(doc.GetElementsByTagName("LegalMonetaryTotal", cac)(0)))
        Assert.Equal(193.98D, lineas.Sum(valor))
    End Sub

    ''' <summary>The quick sale's customer dialog (Man_Cliente_Edit at the height of 340 that VentaRapidaRetail.Cliente gives it): the
    ''' e-mail that its Grabar asks for stays in sight above the bar.</summary>
    <Fact>
    Public Sub Cliente_de_venta_rapida_muestra_el_correo_que_pide()
        Using pantalla As New Man_Cliente_Edit With {.ventaRapida = True, .Height = 340}
            pantalla.Show()
            Dim correo As Control = Ctl(pantalla, "txtEmail")
            Assert.True(correo.Height > 0)
            Assert.True(correo.Bottom <= CType(Ctl(pantalla, "barDockControlBottom"), Control).Top)
        End Using
    End Sub

    ''' <summary>The quick sale's payment dialog (VentaRapidaRetailFormaPago as VentaRapidaRetail.Cobrar opens it) offers the gift card
    ''' with the shipped settings.</summary>
    <Fact>
    Public Sub Cobro_de_venta_rapida_ofrece_la_gift_card()
        Using pantalla As New VentaRapidaRetailFormaPago With {.Cambiar_FPV = True, .Flag_Venta_Rapida = True, .S_Total = 10,
                .Tabla_FPV = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)}
            pantalla.Show()
            Assert.True(CType(Ctl(pantalla, "btnGiftCard"), Control).Enabled)
        End Using
    End Sub

    ''' <summary>The quick sale's payment dialog given the total of two lines with the 15% agreement (203.065, which the sale stores as 203.07)
    ''' and paid 210 in cash: the change line it keeps for movimiento_caja_venta is 6.93, so the cash kept nets to the document.</summary>
    <Fact>
    Public Sub Cobro_de_venta_rapida_da_el_vuelto_del_total_del_documento()
        Using pantalla As New VentaRapidaRetailFormaPago With {.Cambiar_FPV = True, .Flag_Venta_Rapida = True, .S_Total = 203.065D,
                .Tabla_FPV = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)}
            pantalla.Show()
            pantalla.EfectivoSoles_Actualizar(210)
            pantalla.Validar_Panel_Cobranza()
            pantalla.Imprimir()
            Assert.Equal(-6.93D, CDec(pantalla.Tabla_FPV.Select("codigo_forma_pagoventa = '000'").Single()("importe_total")))
            Assert.Equal(203.07D, pantalla.P_Efectivo - pantalla.SCambio)
        End Using
    End Sub

    ''' <summary>The quick sale's payment dialog opens with cash chosen; its Cash button clicked keeps it chosen, as F1 does, so an amount typed
    ''' with Enter is paid in cash. The click lifted the button and the amount was taken as no payment.</summary>
    <Fact>
    Public Sub Cobro_de_venta_rapida_en_efectivo_al_pulsar_su_boton()
        Using pantalla As New VentaRapidaRetailFormaPago With {.Cambiar_FPV = True, .Flag_Venta_Rapida = True, .S_Total = 10,
                .Tabla_FPV = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)}
            pantalla.Show()
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(pantalla, "btnEfectivoSoles"), {EventArgs.Empty})
            Ctl(pantalla, "txtImporte").EditValue = 10
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(pantalla, "txtImporte"), {New KeyEventArgs(Keys.Enter)})
            Assert.Equal(10D, CDec(pantalla.Tabla_FPV.Select("codigo_forma_pagoventa = '001'").Single()("importe_total")))
        End Using
    End Sub

    ''' <summary>The quick sale's payment dialog with cash in soles and in dollars: the soles line deleted (Eliminar, Sí), paid again and deleted
    ''' again, the dollars line stays. A new line was numbered with the lines' count plus one, the dollars line's number after a deletion, and
    ''' Eliminar deletes every line of the number it deletes.</summary>
    <Fact>
    Public Sub Cobro_de_venta_rapida_elimina_solo_el_pago_elegido()
        Using pantalla As New VentaRapidaRetailFormaPago With {.Cambiar_FPV = True, .Flag_Venta_Rapida = True, .S_Total = 100, .Tipo_Cambio = 3.75D,
                .Tabla_FPV = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)}
            pantalla.Show()
            Dim vista As DevExpress.XtraGrid.Views.Grid.GridView = Ctl(pantalla, "GridView1")
            Dim eliminarSoles = Sub()
                                    vista.FocusedRowHandle = pantalla.Tabla_FPV.Rows.IndexOf(pantalla.Tabla_FPV.Select("codigo_forma_pagoventa = '001' AND codigo_moneda = '01'").Single())
                                    Confirmando(Sub() pantalla.EliminarFPV())
                                End Sub
            pantalla.EfectivoSoles_Actualizar(10)
            pantalla.EfectivoDolares_Actualizar(2)
            eliminarSoles()
            pantalla.EfectivoSoles_Actualizar(10)
            eliminarSoles()
            Assert.Equal("001 02 2", String.Join("|", pantalla.Tabla_FPV.Rows.Cast(Of DataRow).Select(Function(r) r("codigo_forma_pagoventa") & " " & r("codigo_moneda") & " " & CDec(r("importe")).ToString("0"))))
        End Using
    End Sub

    ''' <summary>The quick sale's payment dialog given two vouchers of the customer (Vale, its number, Aceptar), then the second one again: each
    ''' voucher is a line with its id, and the second one is refused the second time. The second voucher was added to the first one's line
    ''' without its id, so it was taken again and the sale redeemed it twice.</summary>
    <Fact>
    Public Sub Cobro_de_venta_rapida_no_toma_dos_veces_el_mismo_vale()
        Dim vales = Enumerable.Range(1, 2).Select(Function(i) New ValesConsumo_BE With {.idpersona = 3, .acreedor = "PEREZ GOMEZ JUAN", .importe = 20, .idmotivo = 1,
            .fecha_emision = Today, .fecha_caducidad = Today.AddMonths(1), .flag_automatico = "N", .cantidad_vales = 1, .numero_vale = "8" & i & (Now.Ticks Mod 100000000)}).ToList()
        For Each vale In vales
            Assert.True(TelviZo.BusinessLogic.ValesConsumo_BL.nuevo(vale))
        Next
        Using pantalla As New VentaRapidaRetailFormaPago With {.Cambiar_FPV = True, .Flag_Venta_Rapida = True, .S_Total = 100, .idPersona = 3,
                .TBFormaPagoVenta = New TelviZo.BusinessLogic.FormaPagoComercial_BL().Listar_Todos(),
                .Tabla_FPV = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)}
            pantalla.Show()
            For Each numero In {vales(0).numero_vale, vales(1).numero_vale, vales(1).numero_vale}
                Using t As New Timer With {.Interval = 200}
                    AddHandler t.Tick, Sub()
                                           For Each f In Application.OpenForms.OfType(Of ValesConsumoPos).ToList()
                                               Ctl(f, "txtNumero").EditValue = numero
                                               f.Aceptar()
                                           Next
                                       End Sub
                    t.Start()
                    Ctl(pantalla, "btnVale").Checked = True
                End Using
            Next
            Dim lineas = pantalla.Tabla_FPV.Select("codigo_forma_pagoventa = '012'")
            Assert.Equal(vales.Select(Function(v) v.idvale), lineas.Select(Function(r) CInt(r("idvale"))))
            Assert.Equal(40D, lineas.Sum(Function(r) CDec(r("importe_total"))))
        End Using
    End Sub

    ''' <summary>The quick sale's payment dialog with 2 dollars in cash and a payroll deduction of 40 on a total of 100: the deduction's amount
    ''' edited in the grid to 70, which is owed, is taken, and the dollars line keeps its 2 dollars. The check of an amount over what is owed
    ''' compared the edited amount with each line in turn, so it was refused on the dollars line, which was set to its total in soles.</summary>
    <Fact>
    Public Sub Cobro_de_venta_rapida_edita_el_importe_de_un_pago_sin_tocar_los_otros()
        Using pantalla As New VentaRapidaRetailFormaPago With {.Cambiar_FPV = True, .Flag_Venta_Rapida = True, .S_Total = 100, .Tipo_Cambio = 3.75D,
                .Tabla_FPV = TelviZo.BusinessLogic.DocumentoVenta_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)}
            pantalla.Show()
            pantalla.EfectivoDolares_Actualizar(2)
            pantalla.VentaPersonal_Actualizar(40)
            pantalla.Validar_Panel_Cobranza()
            Dim vista As DevExpress.XtraGrid.Views.Grid.GridView = Ctl(pantalla, "GridView1")
            Dim deduccion = pantalla.Tabla_FPV.Rows.IndexOf(pantalla.Tabla_FPV.Select("codigo_forma_pagoventa = 'VP'").Single())
            vista.FocusedRowHandle = deduccion
            ' The amount typed in its column (colImp_FPV; the stand-in grid names the first column of the field, GridColumn14, in its event).
            pantalla.Tabla_FPV.Rows(deduccion)("importe") = 70D
            GetType(VentaRapidaRetailFormaPago).GetMethod("GridView1_CellValueChanged", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(pantalla,
                {vista, New DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs(deduccion, Ctl(pantalla, "colImp_FPV"), 70D)})
            Assert.Equal(2D, CDec(pantalla.Tabla_FPV.Select("codigo_forma_pagoventa = '001'").Single()("importe")))
            Assert.Equal(70D, CDec(pantalla.Tabla_FPV.Select("codigo_forma_pagoventa = 'VP'").Single()("importe_total")))
        End Using
    End Sub

    ''' <summary>A Convenio taken in the quick sale (cbConvenios, a promotion of the engine with its agreement) gives the sale's product line the
    ''' agreement's discount.</summary>
    <Fact>
    Public Sub Venta_rapida_con_convenio_descuenta_la_linea()
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL
        Dim BE As New TelviZo.BusinessEntities.MotorPromociones_BE With {.DESCRIPCION = "CONVENIO PRUEBA " & Now.Ticks, .IDTIPO_PROMOCION = 1, .CODIGO_ESTADO = "01",
            .FECHA_INICIO = Today, .FECHA_FIN = Today.AddDays(1)}
        Dim Parametros = BL.TraerParametros(0)
        Dim p = Parametros.NewRow()
        p("IDMOTOR_PARAMETRO") = 1 : p("FLAG_CONVENIOS") = "S"
        Parametros.Rows.Add(p)
        Dim Sucursales = BL.TraerSucursales(0)
        Sucursales.Rows.Add(0, 1, 1)
        Dim Convenios = BL.TraerConvenios(0)
        Convenios.Rows.Add(0, 1, "20100000002", "EMPRESA PRUEBA", 10D, 500D)
        Assert.True(BL.Nuevo(BE, Parametros, BL.TraerParametrosCaracteristicas(0, 0), Sucursales, BL.TraerCategoriasLineas(0), BL.TraerDNI(0), Convenios, BL.TraerMarcas(0),
                             BL.TraerProductos(0), BL.TraerProductosListaNegra(0), BL.TraerCombo(0), BL.TraerGrupo(0), BL.TraerCategoriasLineas2(0), BL.TraerProductos2(0), BL.TraerFormaPago(0)))
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                Ctl(pantalla, "cbConvenios").EditValue = BE.IDMOTOR
                Dim linea = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & Venta.Producto & "'").Single()
                Assert.Equal(10D, CDec(linea("porc_descuento")))
                Assert.Equal(BE.IDMOTOR, CInt(linea("idmotor")))
            End Using
        Finally
            BL.Anula(BE.IDMOTOR, 0)
        End Try
    End Sub

    ''' <summary>A promotion limited to a season (Motor de Promociones: Temporadas) prices a line of a product of that season in the Ecuador
    ''' quick sale: the point of sale finds the promotion's seasons by IDMOTOR among those of the promotions in force; charged (Cobrar, an
    ''' electronic ticket paid in cash), the sale saves the line with its promotion and prints its ticket with no error.</summary>
    <Fact>
    Public Sub Venta_rapida_EC_descuenta_la_linea_con_la_promocion_de_su_temporada()
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL
        Dim producto = "PT" & (Now.Ticks Mod 100000000).ToString
        Dim temporada = CInt(Ejecutar("SELECT MIN(i.iditem) FROM caracteristica c JOIN caracteristica_item i ON i.idcaracteristica = c.idcaracteristica WHERE c.identificador = 'TEMPORADAS'"))
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_categoria, codigo_linea, precio, codigo_estado) VALUES (@c, 'PRODUCTO DE TEMPORADA', '01', 1, 1, 50, '01')", "@c", producto)
        Ejecutar("INSERT INTO producto_caracteristica (codigo_producto, idcaracteristica, iditem) SELECT @c, idcaracteristica, iditem FROM caracteristica_item WHERE iditem = @t", "@c", producto, "@t", temporada)
        Ejecutar("INSERT INTO almacen_saldo (idalmacen, codigo_producto, saldo) VALUES (1, @c, 5)", "@c", producto)
        Dim BE = PromocionDeTemporada(BL, "TEMPORADA PRUEBA ", temporada, 20)
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As VentaRapidaRetailEC = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetailEC"))
                Dim antes = Errores()
                Ctl(pantalla, "busGeneral").Codigo = producto
                Assert.Empty(Errores().Except(antes))
                Dim linea = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & producto & "'").Single()
                Assert.Equal(BE.IDMOTOR, CInt(linea("idmotor")))
                Assert.Equal(20D, CDec(linea("porc_descuento")))
                Dim pagado = False
                ' The document is an electronic ticket and the payment cash; a message box of an exception is closed, so the test fails rather than waits.
                Dim pagar As EventHandler = Sub(s, e)
                                                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                                    f.Close()
                                                Next
                                                Dim documento = Application.OpenForms.OfType(Of FacturaBoletaDocManual)().FirstOrDefault(Function(f) f.Visible)
                                                If documento IsNot Nothing Then documento.Aceptar("068") : Return
                                                Dim pago = Application.OpenForms.OfType(Of VentaRapidaRetailFormaPago)().FirstOrDefault(Function(f) f.Visible)
                                                If pago Is Nothing OrElse pagado Then Return
                                                pagado = True
                                                pago.EfectivoSoles_Actualizar(40)
                                                pago.Validar_Panel_Cobranza()
                                                pago.Imprimir()
                                            End Sub
                Ctl(pantalla, "btnVendedor").Checked = True
                Ctl(pantalla, "busGeneral").Codigo = "1"
                AddHandler Application.Idle, pagar
                pantalla.Cobrar()
                RemoveHandler Application.Idle, pagar
                Assert.Empty(Errores().Except(antes))
            End Using
            Assert.Equal(BE.IDMOTOR, CInt(Ejecutar("SELECT idmotor FROM detalle_documento WHERE codigo_producto = @c AND importe_total = 40", "@c", producto)))
        Finally
            BL.Eliminar(BE.IDMOTOR)
            Ejecutar("DELETE FROM almacen_saldo WHERE codigo_producto = @c", "@c", producto)
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", producto)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", producto)
        End Try
    End Sub

    ''' <summary>A promotion of the season VERANO as Motor de Promociones offers it (its Temporadas: the items of the characteristic TEMPORADAS)
    ''' gives its discount in the Ecuador quick sale to the seeded jeans of that season.</summary>
    <Fact>
    Public Sub Venta_rapida_EC_descuenta_la_promocion_de_temporada_a_los_jeans_de_verano()
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL
        Dim BE = PromocionDeTemporada(BL, "VERANO PRUEBA ", Verano(), 20)
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As VentaRapidaRetailEC = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetailEC"))
                Ctl(pantalla, "busGeneral").Codigo = "1000100001"
                Ctl(pantalla, "busGeneral").Codigo = "1000100002"
                Dim lineas = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
                Assert.Equal(2, lineas.Count)
                For Each linea In lineas
                    Assert.Equal(BE.IDMOTOR, CInt(linea("idmotor")))
                    Assert.Equal(20D, CDec(linea("porc_descuento")))
                Next
            End Using
        Finally
            BL.Eliminar(BE.IDMOTOR)
        End Try
    End Sub

    ''' <summary>A promotion with a cap on its discount (TOPEMAXIMO) in the Ecuador quick sale: a line whose discount passes the cap gets the
    ''' capped percentage, and a cheaper line after it the promotion's own (the cap rewrote the promotion's percentage for the lines after it).</summary>
    <Fact>
    Public Sub Venta_rapida_EC_el_tope_de_una_linea_no_rebaja_la_promocion_de_la_siguiente()
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL
        Dim caro = "PT" & (Now.Ticks Mod 100000000).ToString, barato = caro & "B"
        Dim temporada = CInt(Ejecutar("SELECT MIN(i.iditem) FROM caracteristica c JOIN caracteristica_item i ON i.idcaracteristica = c.idcaracteristica WHERE c.identificador = 'TEMPORADAS'"))
        For Each codigo In {caro, barato}
            Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_categoria, codigo_linea, precio, codigo_estado) VALUES (@c, 'PRODUCTO CON TOPE', '01', 1, 1, @p, '01')", "@c", codigo, "@p", If(codigo = caro, 200, 100))
            Ejecutar("INSERT INTO producto_caracteristica (codigo_producto, idcaracteristica, iditem) SELECT @c, idcaracteristica, iditem FROM caracteristica_item WHERE iditem = @t", "@c", codigo, "@t", temporada)
            Ejecutar("INSERT INTO almacen_saldo (idalmacen, codigo_producto, saldo) VALUES (1, @c, 5)", "@c", codigo)
        Next
        Dim BE = PromocionDeTemporada(BL, "TOPE PRUEBA ", temporada, 25)
        Ejecutar("UPDATE motor_promocion SET topemaximo = 30 WHERE idmotor = @m", "@m", BE.IDMOTOR)
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As VentaRapidaRetailEC = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetailEC"))
                Ctl(pantalla, "busGeneral").Codigo = caro
                Ctl(pantalla, "busGeneral").Codigo = barato
                Dim lineas = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable)
                Assert.Equal(15D, CDec(lineas.Select("codigo_producto = '" & caro & "'").Single()("porc_descuento")))
                Assert.Equal(25D, CDec(lineas.Select("codigo_producto = '" & barato & "'").Single()("porc_descuento")))
            End Using
        Finally
            BL.Eliminar(BE.IDMOTOR)
            For Each codigo In {caro, barato}
                Ejecutar("DELETE FROM almacen_saldo WHERE codigo_producto = @c", "@c", codigo)
                Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", codigo)
                Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", codigo)
            Next
        End Try
    End Sub

    ''' <summary>The same promotion of the season VERANO in Venta Rápida (93): the seeded jean of that season gets its discount, a product of no
    ''' season none (the sale's lines gave the promotion no season to compare, so the jean got 0%).</summary>
    <Fact>
    Public Sub Venta_rapida_descuenta_la_promocion_de_temporada_solo_al_producto_de_esa_temporada()
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL
        Dim BE = PromocionDeTemporada(BL, "VERANO 93 PRUEBA ", Verano(), 15)
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                Ctl(pantalla, "busGeneral").Codigo = "2000100001"
                Dim lineas = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable)
                Dim jean = lineas.Select("codigo_producto = '" & Venta.Producto & "'").Single(), otro = lineas.Select("codigo_producto = '2000100001'").Single()
                Assert.Equal(BE.IDMOTOR, CInt(jean("idmotor")))
                Assert.Equal(15D, CDec(jean("porc_descuento")))
                Assert.Equal(0D, CDec(otro("porc_descuento")))
            End Using
        Finally
            BL.Eliminar(BE.IDMOTOR)
        End Try
    End Sub

    ''' <summary>Two "Descuento 2do Producto" promotions in force, one on the jeans' line (50% off the second) and one on the shirts' line (20%),
    ''' in the quick sale (Peru and Ecuador) with two jeans and two shirts: picked (Dsc 2do Pro), the second unit of each pair takes its
    ''' promotion's discount. Each promotion cleared the marks of the ones before it, so only the last one's pair was discounted.</summary>
    <Theory>
    <InlineData("VentaRapidaRetail")>
    <InlineData("VentaRapidaRetailEC")>
    Public Sub Venta_rapida_descuenta_el_segundo_producto_de_cada_promocion(formulario As String)
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL, Tipos As New TelviZo.BusinessLogic.TipoPromocion_BL
        Dim Tipo As New TelviZo.BusinessEntities.TipoPromocion_BE With {.Tipo_Promocion = "Descuento 2do Producto", .Glosa = "2DO PRUEBA"}
        Assert.True(Tipos.nuevo(Tipo))
        Dim producto = "PL" & (Now.Ticks Mod 100000000).ToString
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_categoria, codigo_linea, codigo_padre, precio, codigo_estado) VALUES (@c, 'CAMISA DE PRUEBA', '01', 1, 2, @c, 50, '01')", "@c", producto)
        Ejecutar("INSERT INTO almacen_saldo (idalmacen, codigo_producto, saldo) VALUES (1, @c, 5)", "@c", producto)
        Dim promociones As New List(Of Integer)
        Try
            For Each regla In {New Integer() {1, 1, 50}, New Integer() {1, 2, 20}}
                Dim BE As New TelviZo.BusinessEntities.MotorPromociones_BE With {.DESCRIPCION = "2DO PRUEBA " & Now.Ticks, .IDTIPO_PROMOCION = Tipo.IdTipo_Promocion,
                    .CODIGO_ESTADO = "01", .FECHA_INICIO = Today, .FECHA_FIN = Today.AddDays(1)}
                Dim Parametros = BL.TraerParametros(0), Primeros = BL.TraerCategoriasLineas(0), Segundos = BL.TraerCategoriasLineas2(0), Sucursales = BL.TraerSucursales(0)
                Dim p = Parametros.NewRow()
                p("IDMOTOR_PARAMETRO") = 1 : p("FLAG_CATEGORIAS") = "S" : p("FLAG_CATEGORIAS2") = "S" : p("FLAG_TEMPORADAS") = "N" : p("FLAG_LISTA_PRECIO_OFERTA") = "L"
                Parametros.Rows.Add(p)
                Dim l = Primeros.NewRow() : l("SECUENCIA") = 1 : l("IDCATEGORIA") = regla(0) : l("IDLINEA") = regla(1) : Primeros.Rows.Add(l)
                Dim l2 = Segundos.NewRow() : l2("SECUENCIA") = 1 : l2("IDCATEGORIA") = regla(0) : l2("IDLINEA") = regla(1) : l2("DESCUENTO") = regla(2) : Segundos.Rows.Add(l2)
                Sucursales.Rows.Add(0, 1, 1)
                Assert.True(BL.Nuevo(BE, Parametros, BL.TraerParametrosCaracteristicas(0, 0), Sucursales, Primeros, BL.TraerDNI(0), BL.TraerConvenios(0), BL.TraerMarcas(0),
                                     BL.TraerProductos(0), BL.TraerProductosListaNegra(0), BL.TraerCombo(0), BL.TraerGrupo(0), Segundos, BL.TraerProductos2(0), BL.TraerFormaPago(0)))
                promociones.Add(BE.IDMOTOR)
            Next
            Using principal As New Principal
                principal.Show()
                Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
                For Each codigo In {"1000100001", "1000100001", producto, producto}
                    Ctl(pantalla, "busGeneral").Codigo = codigo
                Next
                Dim radio As DevExpress.XtraEditors.RadioGroup = Ctl(pantalla, "RadioGroupPromociones")
                radio.SelectedIndex = radio.Properties.Items.Cast(Of DevExpress.XtraEditors.Controls.RadioGroupItem)().ToList().FindIndex(Function(x) x.Description = "Dsc 2do Pro")
                Dim lineas = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Cast(Of DataRow)()
                Assert.Equal(4D, lineas.Sum(Function(x) CDec(x("cantidad"))))
                Assert.Equal(89.9D + 44.95D + 50 + 40, Math.Round(lineas.Sum(Function(x) CDec(x("importe_total"))), 2))
            End Using
        Finally
            For Each id In promociones
                BL.Eliminar(id)
            Next
            Tipos.eliminar(Tipo.IdTipo_Promocion)
            Ejecutar("DELETE FROM almacen_saldo WHERE codigo_producto = @c", "@c", producto)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", producto)
        End Try
    End Sub

    ''' <summary>A "Compre M pague N" promotion (3x2) of the season VERANO in Venta Rápida (93): three units of the VERANO jean offer the 3x2 and,
    ''' picked, cost two (the promotion's seasons were compared by their parameter row's id, not by their item, so no 3x2 was offered).</summary>
    <Fact>
    Public Sub Venta_rapida_aplica_el_3x2_de_la_temporada_del_producto()
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL, Tipos As New TelviZo.BusinessLogic.TipoPromocion_BL
        Dim Tipo As New TelviZo.BusinessEntities.TipoPromocion_BE With {.Tipo_Promocion = "Compre M pague N", .Glosa = "3X2 PRUEBA", .Flag_mxn = "S", .Cantidad_Compra = 3, .Cantidad_Pago = 2}
        Assert.True(Tipos.nuevo(Tipo))
        Dim BE = PromocionDeTemporada(BL, "3X2 VERANO PRUEBA ", Verano(), 0, Tipo.IdTipo_Promocion)
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                For i = 1 To 3
                    Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                Next
                Dim promociones As DevExpress.XtraEditors.RadioGroup = Ctl(pantalla, "RadioGroupPromociones")
                promociones.SelectedIndex = promociones.Properties.Items.Cast(Of DevExpress.XtraEditors.Controls.RadioGroupItem)().ToList().FindIndex(Function(x) x.Description = "3x2")
                Dim lineas = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Cast(Of DataRow)()
                Assert.Equal(3D, lineas.Sum(Function(l) CDec(l("cantidad"))))
                Assert.Equal(2 * 89.9D, Math.Round(lineas.Sum(Function(l) CDec(l("importe_total"))), 2))
            End Using
        Finally
            BL.Eliminar(BE.IDMOTOR)
            Tipos.eliminar(Tipo.IdTipo_Promocion)
        End Try
    End Sub

    ''' <summary>Two "Compre M pague N" 3x2 promotions in Venta Rápida (93) and its Ecuador screen: one of a category and line with a single unit of its product in the sale,
    ''' and the VERANO one with three jeans: the 3x2 is still offered and the jeans cost two (the first promotion's unit, left without a group,
    ''' kept the count of the units grouped, so the jeans counted past three and formed no group).</summary>
    <Fact>
    Public Sub Venta_rapida_aplica_el_3x2_tras_otra_promocion_3x2_sin_grupo()
        Dim BL As New TelviZo.BusinessLogic.MotorPromociones_BL, Tipos As New TelviZo.BusinessLogic.TipoPromocion_BL
        Dim Tipo As New TelviZo.BusinessEntities.TipoPromocion_BE With {.Tipo_Promocion = "Compre M pague N", .Glosa = "3X2 PRUEBA", .Flag_mxn = "S", .Cantidad_Compra = 3, .Cantidad_Pago = 2}
        Assert.True(Tipos.nuevo(Tipo))
        Dim BE = PromocionDeTemporada(BL, "3X2 VERANO PRUEBA ", Verano(), 0, Tipo.IdTipo_Promocion)
        Dim Linea As New TelviZo.BusinessEntities.MotorPromociones_BE With {.DESCRIPCION = "3X2 LINEA PRUEBA " & Now.Ticks, .IDTIPO_PROMOCION = Tipo.IdTipo_Promocion, .CODIGO_ESTADO = "01",
            .FECHA_INICIO = Today, .FECHA_FIN = Today.AddDays(1)}
        Dim Parametros = BL.TraerParametros(0)
        Dim p = Parametros.NewRow()
        p("IDMOTOR_PARAMETRO") = 1 : p("FLAG_CATEGORIAS") = "S"
        Parametros.Rows.Add(p)
        Dim Sucursales = BL.TraerSucursales(0)
        Sucursales.Rows.Add(0, 1, 1)
        Dim Lineas = BL.TraerCategoriasLineas(0)
        Lineas.Rows.Add(0, 1, 2, 1, 0)
        Assert.True(BL.Nuevo(Linea, Parametros, BL.TraerParametrosCaracteristicas(0, 0), Sucursales, Lineas, BL.TraerDNI(0), BL.TraerConvenios(0), BL.TraerMarcas(0),
                             BL.TraerProductos(0), BL.TraerProductosListaNegra(0), BL.TraerCombo(0), BL.TraerGrupo(0), BL.TraerCategoriasLineas2(0), BL.TraerProductos2(0), BL.TraerFormaPago(0)))
        Try
            For Each formulario In {"VentaRapidaRetail", "VentaRapidaRetailEC"}
                Using principal As New Principal
                    principal.Show()
                    Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
                    Ctl(pantalla, "busGeneral").Codigo = "2000100001"
                    For i = 1 To 3
                        Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                    Next
                    Dim promociones As DevExpress.XtraEditors.RadioGroup = Ctl(pantalla, "RadioGroupPromociones")
                    promociones.SelectedIndex = promociones.Properties.Items.Cast(Of DevExpress.XtraEditors.Controls.RadioGroupItem)().ToList().FindIndex(Function(x) x.Description = "3x2")
                    Dim jeans = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & Venta.Producto & "'")
                    Assert.Equal(2 * 89.9D, Math.Round(jeans.Sum(Function(l) CDec(l("importe_total"))), 2))
                End Using
            Next
        Finally
            BL.Eliminar(BE.IDMOTOR)
            BL.Eliminar(Linea.IDMOTOR)
            Tipos.eliminar(Tipo.IdTipo_Promocion)
        End Try
    End Sub

    ''' <summary>A new loan of assets (Comodato > Nuevo) and the asset form: header fields with their captions above the grid, the bar on its dock.</summary>
    <Fact>
    Public Sub Comodato_y_activo_muestran_la_cabecera_y_su_barra()
        For Each pantalla As Form In {New ComodatoEdit, New ControlActivosEdit}
            Using pantalla
                pantalla.Show()
                Assert.Equal("Cliente :", Ctl(pantalla, "LabelControl1").Text)
                Dim grid As Control = Ctl(pantalla, "GridControl1")
                For Each nombre In {"cboClientes", "txtRuc", "txtDireccion", "deFechaInicio", "cboVendedor", "cboOrdenDistribucion", "txtGlosa", "txtReferencia"}
                    Dim c As Control = Ctl(pantalla, nombre)
                    Assert.True(c.Bottom <= grid.Top AndAlso c.Top > 30, nombre)
                Next
                Assert.Equal(General.eBusqueda_Nuevo.Vendedores, Ctl(pantalla, "cboVendedor").TipoBusqueda)
                Dim abajo As Control = Ctl(pantalla, "barDockControlBottom")
                Assert.Equal(DockStyle.Bottom, abajo.Dock)
                Assert.True(abajo.Height > 0)
            End Using
        Next
    End Sub

    ''' <summary>DepositosGarantiasEdit: the products, cash, deposits and contract tabs, and its own buttons first on the bar.</summary>
    <Fact>
    Public Sub Deposito_en_garantia_muestra_sus_pestanas_y_botones()
        Using pantalla As New DepositosGarantiasEdit
            pantalla.Show()
            Dim tabs As DevExpress.XtraTab.XtraTabControl = Ctl(pantalla, "XtraTabControl1")
            Assert.Equal({"Productos", "Ingreso a Caja", "Depósitos", "Contrato"}, tabs.TabPages.Cast(Of Control).Select(Function(t) t.Text))
            Dim barra As DevExpress.XtraBars.Bar = Ctl(pantalla, "Bar1")
            Assert.Equal({"Agregar", "Eliminar", "Guardar", "Salir"}, barra.LinksPersistInfo.Cast(Of DevExpress.XtraBars.LinkPersistInfo).Select(Function(l) l.Item.Caption))
            Assert.Equal("Caja :", Ctl(pantalla, "LabelControl9").Text)
        End Using
    End Sub

    ''' <summary>A new deposit in guarantee (DepositosGarantiasEdit > Guardar): the customer's address in Dirección, the deposit saved with its
    ''' cash income at the register, and its advance's voucher in the emission date's period, the bank's debit against the advance's credit, in
    ''' dollars at the rate.</summary>
    <Fact>
    Public Sub Deposito_en_garantia_nuevo_se_graba()
        Dim glosa = "DEPOSITO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using pantalla As New DepositosGarantiasEdit
            pantalla.Show()
            Ctl(pantalla, "cboClientes").Codigo = "15"
            Assert.Equal("AV. JAVIER PRADO 1234, SAN ISIDRO", CStr(Ctl(pantalla, "txtDireccion").EditValue))
            Ctl(pantalla, "cboGarantia").Codigo = "2"
            Ctl(pantalla, "txtImportePrestamo").EditValue = 150D
            Ctl(pantalla, "txtGlosa").EditValue = glosa
            Ctl(pantalla, "deFechaEmision").EditValue = Today.AddMonths(-1)
            Dim cajas As DataTable = Ctl(pantalla, "cbCaja").Properties.DataSource
            Ctl(pantalla, "cbCaja").EditValue = cajas.Select("descripcion = 'CAJA 1 TIENDA DEMO'")(0)("indice")
            Ctl(pantalla, "txtNumeroOperacion").EditValue = "OP-42"
            Ctl(pantalla, "cboVendedor").Codigo = "3"
            Confirmando(Sub() Ctl(pantalla, "btnGuardar").PerformClick())
        End Using
        Assert.Equal(150D, CDec(Ejecutar("SELECT importe FROM deposito_garantia WHERE glosa = @g AND idpersona = 15", "@g", glosa)))
        Dim idv = Ejecutar("SELECT idvoucher FROM deposito_garantia WHERE glosa = @g AND idpersona = 15", "@g", glosa)
        Assert.Equal(Today.AddMonths(-1).Year * 100 + Today.AddMonths(-1).Month, CInt(Ejecutar("SELECT anio * 100 + mes FROM voucher WHERE idvoucher = @v", "@v", idv)))
        Assert.Equal("N", CStr(Ejecutar("SELECT asiento_descuadrado FROM voucher WHERE idvoucher = @v", "@v", idv)))
        Assert.Equal(Math.Round(150D / CDec(Ejecutar("SELECT tipo_cambio FROM voucher WHERE idvoucher = @v", "@v", idv)), 2),
                     CDec(Ejecutar("SELECT importe_dolares FROM voucher_detalle WHERE idvoucher = @v AND secuencia_origen = 1", "@v", idv)))
    End Sub

    ''' <summary>The credit note of a sale (VentaRapidaNuevaNCLocal opened with the sale): the customer's panel, its lines and the four kinds
    ''' of note; a quantity refused, then a valid one; Imprimir records the store's kind of note against the sale, and the goods come back into stock at the
    ''' cost the sale's exit took them out at (the sale's line kept no cost, so the return came in at 0).</summary>
    <Fact>
    Public Sub Nota_de_credito_de_una_venta_muestra_sus_lineas_y_se_graba()
        ' the stock exit as the quick sale's Grabar_Kardex gives it: the product's unit cost in soles and dollars
        Dim salida As New Kardex_BE With {.IdAlmacen = 1, .Fecha = Today, .Codigo_Documento = "PS", .Codigo_Moneda = "01", .IdMovimiento = 2,
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Secuencia = 1, .Fecha = Today, .Codigo_Producto = Venta.Producto, .Cantidad = 1,
                .Costo_Movimiento = 10, .Costo_MovimientoD = 2.5D, .flag_consignacion = ""}}}
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59)), salida, Nothing)
        ' as the settings ship it, before any screen loads the store's electronic invoicing
        ConfigurationManager.AppSettings.Set("IsFacElectronica", "0")
        Using mdi As New Form With {.IsMdiContainer = True}, pantalla As New VentaRapidaNuevaNCLocal With {.Idtransaccion = id}
            mdi.Show()
            pantalla.MdiParent = mdi
            pantalla.Show()
            Assert.Equal("PEREZ GOMEZ JUAN", Ctl(pantalla, "DockPanel2").Text)
            Assert.Equal(4, Ctl(pantalla, "rgTipoNotaCredito").Properties.Items.Count)
            Dim lineas As DataTable = Ctl(pantalla, "GridControl1").DataSource
            Assert.Equal(Venta.Producto, lineas.Rows(0)("codigo_producto"))
            ' Its Ok cell (a column with no editor of its own, which the screen's CustomRowCellEdit unlocks) opens to the user's tick.
            Dim filas = DirectCast(Ctl(pantalla, "GridControl1"), Control).Controls.OfType(Of DataGridView)().Single()
            filas.CurrentCell = filas.Rows(0).Cells(0)
            Assert.True(filas.BeginEdit(True))
            filas.CancelEdit()
            Dim vista = Ctl(pantalla, "GridView2")
            vista.FocusedRowHandle = 0
            ' A quantity above the balance is refused; the valid one typed after it is valued.
            vista.SetFocusedRowCellValue("cantidad", 2)
            vista.SetFocusedRowCellValue("cantidad", 1)
            Assert.Equal(59D, CDec(lineas.Rows(0)("importe_total")))
            ' The kind of document is asked in a dialog: the electronic credit note.
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of TicketDocManual).ToList()
                                           Ctl(f, "btnElectronico").PerformClick()
                                       Next
                                   End Sub
                t.Start()
                Ctl(pantalla, "btnImprimir").PerformClick()
            End Using
        End Using
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM cabecera_documento WHERE idtransaccion_referencia = @id AND flag_notacredito = 'S'", "@id", id)))
        ' Its ticket carries the note's own number.
        Dim documento = CStr(Ejecutar("SELECT documento FROM cabecera_documento WHERE idtransaccion_referencia = @id", "@id", id))
        ' The demo store is electronic: the note is the electronic one (069), on a boleta's series.
        Assert.Equal("069", Ejecutar("SELECT codigo_documento FROM cabecera_documento WHERE idtransaccion_referencia = @id", "@id", id))
        Assert.StartsWith("B", documento)
        Dim ticket = New DirectoryInfo(ConfigurationManager.AppSettings("ruta_impresion_pos")).GetFiles("ticket_*.prn").OrderBy(Function(f) f.LastWriteTime).Last()
        Assert.Contains(documento, File.ReadAllText(ticket.FullName))
        ' The sale's line keeps what was returned, so it can't be returned twice.
        Assert.Equal(1D, CDec(Ejecutar("SELECT cantidad_devuelta FROM detalle_documento WHERE idtransaccion = @id", "@id", id)))
        Dim entrada = TelviZo.BusinessLogic.Kardex_BL.traerDetallePorDocVenta(Ejecutar("SELECT idtransaccion FROM cabecera_documento WHERE idtransaccion_referencia = @id", "@id", id)).Rows(0)
        Assert.Equal(10D, CDec(entrada("costo_movimiento")))
        ' in dollars the exit left at its warehouse's dollar average, not the 2.5 given
        Assert.Equal(CDec(TelviZo.BusinessLogic.Kardex_BL.traerDetallePorDocVenta(id).Rows(0)("costo_movimientod")), CDec(entrada("costo_movimientod")))
    End Sub

    ''' <summary>A quantity above the balance refused on one line of the credit note leaves that line at 0 and the quantity already given
    ''' on the other line, with its Ok.</summary>
    <Fact>
    Public Sub Nota_de_credito_que_rechaza_una_cantidad_conserva_la_de_otra_linea()
        Dim BE = Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118))
        BE.Detalles(0).Cantidad = 2 : BE.Detalles(0).Precio_Unitario = 29.5D : BE.Detalles(0).Importe_Total = 59
        BE.Detalles.Add(New Documento_Caja_BE.DetalleBE With {.Secuencia = 2, .Codigo_Producto = Venta.Producto, .Cantidad = 2, .Precio_Unitario = 29.5D, .Importe_Total = 59, .flag_inafecto = "N"})
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Using mdi As New Form With {.IsMdiContainer = True}, pantalla As New VentaRapidaNuevaNCLocal With {.Idtransaccion = id}
            mdi.Show()
            pantalla.MdiParent = mdi
            pantalla.Show()
            Dim lineas As DataTable = Ctl(pantalla, "GridControl1").DataSource
            Dim vista = Ctl(pantalla, "GridView2")
            vista.FocusedRowHandle = 0
            vista.SetFocusedRowCellValue("cantidad", 1)
            vista.FocusedRowHandle = 1
            vista.SetFocusedRowCellValue("cantidad", 3)
            Assert.Equal("1 True 0", lineas.Rows(0)("cantidad") & " " & lineas.Rows(0)("Ok") & " " & lineas.Rows(1)("cantidad"))
        End Using
    End Sub

    ''' <summary>A sale's manual credit note (VentaRapidaNuevaNCLocal, Imprimir, Manual, DocManual's motive and proposed number, Si): saved as the
    ''' credit note 003 (doc_notacredito_manual) with that number, and the series of 003 moves on to it, so the next one is proposed the number after it.</summary>
    <Fact>
    Public Sub Nota_de_credito_manual_se_graba_como_003_y_mueve_su_serie()
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59)), Nothing, Nothing)
        Dim numero = 0
        Dim vistos As New HashSet(Of Form)
        Dim responder As EventHandler = Sub(s, e)
                                            For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso Not vistos.Contains(x)).ToList()
                                                If TypeOf f Is TicketDocManual Then
                                                    vistos.Add(f) : Ctl(f, "btnManual").PerformClick()
                                                ElseIf TypeOf f Is DocManual Then
                                                    vistos.Add(f)
                                                    Ctl(f, "cboMotivo").ItemIndex = 0
                                                    numero = CInt(Ctl(f, "txtNumero").EditValue)
                                                    DirectCast(f, DocManual).Grabar()
                                                ElseIf TypeOf f Is Mensaje_Confirmacion Then
                                                    vistos.Add(f) : DirectCast(f, Mensaje_Confirmacion).Aceptar(True)
                                                End If
                                            Next
                                        End Sub
        Using mdi As New Form With {.IsMdiContainer = True}, pantalla As New VentaRapidaNuevaNCLocal With {.Idtransaccion = id}
            mdi.Show()
            pantalla.MdiParent = mdi
            pantalla.Show()
            Ctl(pantalla, "GridView2").FocusedRowHandle = 0
            Ctl(pantalla, "GridView2").SetFocusedRowCellValue("cantidad", 1)
            AddHandler Application.Idle, responder
            pantalla.Imprimir()
            RemoveHandler Application.Idle, responder
        End Using
        Assert.Equal("003 001-" & numero.ToString("0000000"), Ejecutar("SELECT codigo_documento || ' ' || documento FROM cabecera_documento WHERE idtransaccion_referencia = @id", "@id", id))
        Assert.Equal(numero, CInt(Ejecutar("SELECT numero_actual FROM documento_serie WHERE codigo_documento = '003' AND numero_serie = 1")))
    End Sub

    ''' <summary>Importar Ventas (96): a sheet's manual boleta (BMANUAL) of series 004, brought in by Importar (its dialog hands back the row as
    ''' Abrir reads it), related and saved by Procesar, keeps the series and number of its row (the register's next boleta number took their place),
    ''' and goes to the customer of its RUC (CLIENTE DEMO, 15; it was looked up as a DNI and made again), with its igv as the header's tax (it was 0);
    ''' its second row (a second line) is one of its lines, not a second sale.</summary>
    <Fact>
    Public Sub Venta_importada_guarda_la_serie_y_el_numero_de_su_hoja()
        Dim numero = CInt(Now.Ticks Mod 900000) + 100000, nombre = "IMPORTADA " & Now.Ticks
        Dim hoja As EventHandler = Sub(s, e)
                                       For Each f In Application.OpenForms.OfType(Of ImportarVentasXLS).Where(Function(x) x.Visible AndAlso x.Tabla.Rows.Count = 0).ToList()
                                           f.Tabla.Rows.Add("BMANUAL", "004", CStr(numero), Today, "20601234565", nombre, Nothing, "S SOLES", 1D, 100D, 18D,
                                                            118D, Nothing, Nothing, "1000100001", 1D, 118D, 0D, 118D, "EF EFECTIVO", 118D, Nothing)
                                           f.Tabla.Rows.Add("BMANUAL", "004", CStr(numero), Today, "20601234565", nombre, Nothing, "S SOLES", 1D, 100D, 18D,
                                                            118D, Nothing, Nothing, "3000100001", 1D, 2.5D, 0D, 2.5D, Nothing, Nothing, Nothing)
                                           f.Close()
                                       Next
                                   End Sub
        Try
            Using pantalla As New importarVentas, t As New Timer With {.Interval = 200}
                AddHandler t.Tick, hoja
                t.Start()
                pantalla.Show()
                Ctl(pantalla, "BarLargeButtonItem1").PerformClick()
                t.Stop()
                Ctl(pantalla, "BarLargeButtonItem2").PerformClick()
            End Using
            Assert.Equal("4-" & numero & " 15 18.00", CStr(Ejecutar("SELECT numero_serie || '-' || numero_documento || ' ' || idpersona || ' ' || importe_impuesto FROM cabecera_documento WHERE nombre = @n", "@n", nombre)))
            Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM detalle_documento d JOIN cabecera_documento c ON c.idtransaccion = d.idtransaccion WHERE c.nombre = @n", "@n", nombre)))
        Finally
            Ejecutar("DELETE FROM movimiento_caja_venta WHERE idtransaccion IN (SELECT idtransaccion FROM cabecera_documento WHERE nombre = @n)", "@n", nombre)
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion IN (SELECT idtransaccion FROM cabecera_documento WHERE nombre = @n)", "@n", nombre)
            Ejecutar("DELETE FROM cabecera_documento WHERE nombre = @n", "@n", nombre)
            Ejecutar("DELETE FROM persona_tipo WHERE idpersona IN (SELECT idpersona FROM persona WHERE persona = @n)", "@n", nombre)
            Ejecutar("DELETE FROM persona WHERE persona = @n", "@n", nombre)
        End Try
    End Sub

    ''' <summary>The advance deposited at a register (IngresoCaja, as DepositosGarantiasEdit opens it): saved, then its receipt goes to the
    ''' shared ticket printer through "print /d:", here the spool printer of stubs/Print.</summary>
    <Fact>
    Public Sub Ingreso_a_caja_se_graba_y_su_recibo_va_a_la_impresora()
        Dim raiz = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        Environment.SetEnvironmentVariable("PATH", raiz & "/stubs/Print:" & Environment.GetEnvironmentVariable("PATH"))
        Dim spool = Path.Combine(ConfigurationManager.AppSettings("ruta_impresion_pos"), "impresora", "bematech")
        Dim antes = If(Directory.Exists(spool), Directory.GetFiles(spool).Length, 0)
        Dim id As Integer, banco As String = "", cuenta As String = ""
        Using pantalla As New IngresoCaja With {.Tipo_movimiento = 1}
            pantalla.Show()
            Ctl(pantalla, "deFechaEmision").EditValue = Today
            Dim cajas As DataTable = Ctl(pantalla, "cbCaja").Properties.DataSource
            Dim caja = cajas.Select("descripcion = 'CAJA 1 TIENDA DEMO'")(0)
            Ctl(pantalla, "cbCaja").EditValue = caja("indice")
            banco = caja("codigo_banco") : cuenta = caja("cuenta_banco")
            Ctl(pantalla, "cboVendedor").Codigo = 3
            Ctl(pantalla, "txtNumeroOperacion").EditValue = "OP-31"
            Ctl(pantalla, "txtImporte").EditValue = 150D
            Ctl(pantalla, "btnGuardar").PerformClick()
            id = pantalla.Idmovimiento
        End Using
        Assert.True(id > 0)
        Assert.Equal(150D, CDec(Ejecutar("SELECT importe FROM movimiento_cuenta_banco WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @id", "@b", banco, "@c", cuenta, "@id", id)))
        ' Its voucher's debit carries the 150 soles in dollars (divided by the rate).
        Assert.Equal(150D, CDec(Ejecutar("SELECT ROUND(d.importe_dolares * d.tipo_cambio, 0) FROM voucher_detalle d JOIN movimiento_cuenta_banco m ON m.idvoucher = d.idvoucher " &
                                         "WHERE m.codigo_banco = @b AND m.cuenta_banco = @c AND m.movimiento = @id AND d.dh = 'D'", "@b", banco, "@c", cuenta, "@id", id)))
        Dim recibos = Directory.GetFiles(spool).OrderBy(Function(f) File.GetLastWriteTime(f)).ToList()
        Assert.Equal(antes + 1, recibos.Count)
        Assert.Contains("Nro :" & id.ToString("000000"), File.ReadAllText(recibos.Last()))
    End Sub

    ''' <summary>The quick sale (VentaRapidaRetail from the menu): a product found by its code becomes a line with its price, tax and
    ''' stock, and the sale's total follows.</summary>
    <Fact>
    Public Sub Venta_rapida_agrega_la_linea_del_producto()
        Using principal As New Principal
            principal.Show()
            Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Dim lineas As DataTable = Ctl(pantalla, "GridControl1").DataSource
            Dim linea = lineas.Select("codigo_producto = '" & Venta.Producto & "'").Single()
            Assert.Equal(1D, CDec(linea("cantidad")))
            Assert.True(CDec(linea("precio_unitario")) > 0)
            Assert.Equal(CDec(linea("importe_total")), CDec(linea("cantidad")) * CDec(linea("precio_unitario")))
            Assert.True(CDec(linea("importe_impuesto")) > 0)
        End Using
    End Sub

    ''' <summary>Scanning a product that is already a line of the quick sale raises its quantity and keeps the global discounts' look-up
    ''' with its rows (the placeholder at least): every scan emptied the table bound to it, which only a new line rebuilt.</summary>
    <Theory>
    <InlineData("VentaRapidaRetail")>
    <InlineData("VentaRapidaRetailEC")>
    Public Sub Venta_rapida_conserva_los_descuentos_globales_al_repetir_un_producto(ByVal formulario As String)
        Using principal As New Principal
            principal.Show()
            Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Assert.Equal(2D, CDec(CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & Venta.Producto & "'").Single()("cantidad")))
            Assert.NotEmpty(CType(Ctl(pantalla, "cbDescuentosGlobales").Properties.DataSource, DataTable).Rows)
        End Using
    End Sub

    ''' <summary>An automatic voucher whose caducidad is today (a date, at midnight, as the voucher screen saves it) still offers the quick
    ''' sale's payment with vouchers (rgPagaCon, btnVale), here before a voucher already expired: only the last voucher was judged, and
    ''' against the time of day, so a voucher on its last day was taken as expired.</summary>
    <Theory>
    <InlineData("VentaRapidaRetail")>
    <InlineData("VentaRapidaRetailEC")>
    Public Sub Venta_rapida_ofrece_el_pago_con_vales_el_ultimo_dia_del_vale(ByVal formulario As String)
        Dim vales = New TelviZo.BusinessLogic.ValeAutomatico_BL().ValesAutomaticosVigentes(CInt(ConfigurationManager.AppSettings("idsucursal"))).Clone()
        For Each caducidad In {Today, Today.AddDays(-1)}
            Dim vale = vales.NewRow()
            vale("fecha_emision_vale") = Today.AddDays(-30) : vale("fecha_caducidad_vale") = caducidad : vale("restricciones") = ""
            vales.Rows.Add(vale)
        Next
        ' What Principal hands the quick sale opened from the menu, with these vouchers.
        Using pantalla As Form = Activator.CreateInstance(GetType(Principal).Assembly.GetType("Mantenimientos.Win." & formulario))
            Dim venta As Object = pantalla
            venta.TBTarjeta = New TelviZo.BusinessLogic.FormaPagoComercial_BL().Listar_Todos_Tarjetas_Credito()
            venta.TBValesAutomaticos = vales
            venta.TBValesXAplicar = New DataTable
            venta.TBValesXAplicarCategoria = New DataTable
            venta.TBValesXAplicarTemporada = New DataTable
            venta.BEParametrosPuntos = New TelviZo.BusinessLogic.ParametrosPuntos_BL().traerParametros()
            venta.TBFormaPagoVenta = New TelviZo.BusinessLogic.FormaPagoComercial_BL().Listar_Todos()
            venta.TBLiquidaciones = New TelviZo.BusinessLogic.Liquidaciones_BL().traerProductosVigentes(ConfigurationManager.AppSettings("idsucursal"))
            venta.TBPromociones = New TelviZo.BusinessLogic.MotorPromociones_BL().TraerCampaniasVigentes()
            pantalla.Show()
            Application.DoEvents()
            Assert.True(CType(Ctl(pantalla, "rgPagaCon"), Control).Visible)
            Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, CType(Ctl(pantalla, "btnVale"), DevExpress.XtraBars.BarItem).Visibility)
        End Using
    End Sub

    ''' <summary>Deleting a quick sale's line that is tied to a bag (its codigo_amarre) takes only the lines tied to that bag; the
    ''' sale's other line stays.</summary>
    <Fact>
    Public Sub Venta_rapida_elimina_la_linea_amarrada_y_deja_las_otras()
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Ctl(pantalla, "busGeneral").Codigo = "2000100001"
            Dim lineas As DataTable = Ctl(pantalla, "GridControl1").DataSource
            Dim amarrada = lineas.Select("codigo_producto = '" & Venta.Producto & "'").Single()
            amarrada("codigo_amarre") = "BOLSA"
            Ctl(pantalla, "GridView2").FocusedRowHandle = Ctl(pantalla, "GridView2").GetRowHandle(lineas.Rows.IndexOf(amarrada))
            Confirmando(AddressOf pantalla.Eliminar)
            Assert.Equal({"2000100001"}, CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(f) CStr(f("codigo_producto"))))
        End Using
    End Sub

    ''' <summary>A quick sale's pre-printed Factura (Cobrar, Doc. (M)anual, (F)actura) to the RUC customer 15: DocManual lists the motives and
    ''' takes the one picked (its look-up binds fields the motives' list did not give, so none could be picked) and proposes the series' next number;
    ''' the sale is saved as manual with them (the number was dropped for the series' own), paid in cash, and its stock leaves.</summary>
    <Fact>
    Public Sub Factura_manual_de_venta_rapida_se_graba_con_su_motivo_y_numero()
        ConfigurationManager.AppSettings.Set("idalmacen", "1")
        Dim numero = 0
        Dim motivos As DataTable = Nothing
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Ctl(pantalla, "btnCliente").Checked = True
            Ctl(pantalla, "busGeneral").Codigo = "15"
            Ctl(pantalla, "btnVendedor").Checked = True
            Ctl(pantalla, "busGeneral").Codigo = "1"
            Dim vistos As New HashSet(Of Form)
            Dim cobrar As EventHandler = Sub(s, e)
                                             For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso Not vistos.Contains(x)).ToList()
                                                 If TypeOf f Is Encuesta Then
                                                     f.Close()
                                                 ElseIf TypeOf f Is Mensaje_Confirmacion Then
                                                     vistos.Add(f) : DirectCast(f, Mensaje_Confirmacion).Aceptar(True)
                                                 ElseIf TypeOf f Is FacturaBoletaDocManual Then
                                                     vistos.Add(f) : Ctl(f, "btnDocManual").PerformClick()
                                                 ElseIf TypeOf f Is FacturaBoleta Then
                                                     vistos.Add(f) : Ctl(f, "btnFactura").PerformClick()
                                                 ElseIf TypeOf f Is DocManual Then
                                                     vistos.Add(f)
                                                     motivos = Ctl(f, "cboMotivo").Properties.DataSource
                                                     Ctl(f, "cboMotivo").ItemIndex = 1
                                                     numero = CInt(Ctl(f, "txtNumero").EditValue)
                                                     DirectCast(f, DocManual).Grabar()
                                                     If f.Visible Then DirectCast(f, DocManual).Salir()
                                                 ElseIf TypeOf f Is VentaRapidaRetailFormaPago Then
                                                     vistos.Add(f)
                                                     Dim pago = DirectCast(f, VentaRapidaRetailFormaPago)
                                                     pago.EfectivoSoles_Actualizar(pago.S_Total)
                                                     pago.Validar_Panel_Cobranza()
                                                     pago.Imprimir()
                                                 End If
                                             Next
                                         End Sub
            AddHandler Application.Idle, cobrar
            pantalla.Cobrar()
            RemoveHandler Application.Idle, cobrar
        End Using
        Assert.Equal("CORTE DE LUZ", motivos.Rows(0)("MOTIVO_MANUAL"))
        Dim id = Ejecutar("SELECT idtransaccion FROM cabecera_documento WHERE codigo_documento = '001' AND numero_documento = @n", "@n", numero)
        Assert.NotNull(id)
        Assert.Equal("2 S 001-" & numero.ToString("0000000"), Ejecutar("SELECT idmotivo_manual || ' ' || flag_docmanual || ' ' || documento FROM cabecera_documento WHERE idtransaccion = @id", "@id", id))
        ' the series moves on to it, so the next pre-printed document is proposed the number after it
        Assert.Equal(numero, CInt(Ejecutar("SELECT numero_actual FROM documento_serie WHERE codigo_documento = '001' AND numero_serie = 1")))
        Assert.Equal(1D, CDec(Ejecutar("SELECT SUM(d.cantidad) FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idtransaccion = @id AND k.tipo_movimiento = 'S' AND d.codigo_producto = @p",
                                       "@id", id, "@p", Venta.Producto)))
    End Sub

    ''' <summary>A quick sale paid with the store's electronic credit note (Cobrar, N. Cred., Electronico, Este local, its series and typed number,
    ''' Aceptar) and the rest in cash: the note's balance is taken; once spent it is refused to the next sale. The dialog's series is the series'
    ''' number, which its lookup gave as the series' text (FC01), and the note's balance was not read.</summary>
    <Fact>
    Public Sub Venta_rapida_se_paga_con_una_nota_de_credito_del_local()
        ConfigurationManager.AppSettings.Set("idalmacen", "1")
        Dim nota = Venta.Nota(-50, "069")
        nota.tipo_notacredito = 1
        Dim idnota = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(nota, Nothing, Nothing)
        Dim numero = CInt(Ejecutar("SELECT numero_documento FROM cabecera_documento WHERE idtransaccion = @id", "@id", idnota))
        Dim pagos As New List(Of DataTable)
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Dim vistos As New HashSet(Of Form)
            Dim cobrar As EventHandler = Sub(s, e)
                                             For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso Not vistos.Contains(x)).ToList()
                                                 vistos.Add(f)
                                                 If TypeOf f Is Encuesta Then
                                                     f.Close()
                                                 ElseIf TypeOf f Is FacturaBoletaDocManual Then
                                                     DirectCast(f, FacturaBoletaDocManual).Aceptar("068")
                                                 ElseIf TypeOf f Is TicketDocManual Then
                                                     Ctl(f, "btnElectronico").PerformClick()
                                                 ElseIf TypeOf f Is LocalOrigen Then
                                                     Ctl(f, "btnLocal").PerformClick()
                                                 ElseIf TypeOf f Is FacturaBoletaNotaCreditoLocal Then
                                                     Dim series As DataTable = Ctl(f, "cbSerie").Properties.DataSource
                                                     Ctl(f, "cbSerie").ItemIndex = series.Rows.IndexOf(series.Select("serie = 'FC01'").Single())
                                                     Ctl(f, "txtNumero").EditValue = numero
                                                     DirectCast(f, FacturaBoletaNotaCreditoLocal).Aceptar()
                                                     If f.Visible Then DirectCast(f, FacturaBoletaNotaCreditoLocal).Salir()
                                                 ElseIf TypeOf f Is VentaRapidaRetailFormaPago Then
                                                     Dim pago = DirectCast(f, VentaRapidaRetailFormaPago)
                                                     Ctl(f, "btnNotaCredito").Checked = True
                                                     pagos.Add(pago.Tabla_FPV.Copy())
                                                     pago.Actualizar_Labels_Pago()
                                                     pago.EfectivoSoles_Actualizar(CDec(GetType(VentaRapidaRetailFormaPago).GetField("SRecibir", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pago)))
                                                     pago.Validar_Panel_Cobranza()
                                                     pago.Imprimir()
                                                 End If
                                             Next
                                         End Sub
            For vez = 1 To 2
                Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                Ctl(pantalla, "btnVendedor").Checked = True
                Ctl(pantalla, "busGeneral").Codigo = "1"
                AddHandler Application.Idle, cobrar
                pantalla.Cobrar()
                RemoveHandler Application.Idle, cobrar
            Next
        End Using
        Dim pagada = Ejecutar("SELECT m.idtransaccion FROM movimiento_caja_venta m WHERE m.codigo_forma_pagoventa = '004' AND m.codigo_movimiento_caja_ref = @n", "@n", idnota)
        Assert.Equal(50D, CDec(pagos(0).Select("codigo_forma_pagoventa = '004'").Single()("importe_total")))
        Assert.Equal("004 50.00 | 001 39.90", Ejecutar("SELECT string_agg(codigo_forma_pagoventa || ' ' || importe_total, ' | ' ORDER BY secuencia_movimiento) FROM movimiento_caja_venta WHERE idtransaccion = @id AND importe_total > 0", "@id", pagada))
        ' the spent note is refused to the second sale, which is paid in cash
        Assert.Empty(pagos(1).Select("codigo_forma_pagoventa = '004'"))
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM movimiento_caja_venta WHERE codigo_forma_pagoventa = '004' AND codigo_movimiento_caja_ref = @n", "@n", idnota)))
    End Sub

    ''' <summary>Two walk-in sales in a row on one quick-sale screen, each with a product scanned twice, charged (Cobrar, a Ticket Boleta paid in
    ''' cash): each sale leaves the screen cleared for the next. Limpiar shows the global discounts' look-up at "0" after the screen has cleared
    ''' the table bound to it, which the look-up read as its rows were when bound.</summary>
    <Fact>
    Public Sub Venta_rapida_queda_limpia_tras_dos_ventas_seguidas()
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Dim antes = Errores()
            Dim pagado = False
            Dim pagar As EventHandler = Sub(s, e)
                                            For Each f In Application.OpenForms.OfType(Of Encuesta)().ToList()
                                                f.Close()
                                            Next
                                            For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion)().ToList() ' the rules of vouchers in force ask to leave them null
                                                f.Aceptar(True)
                                            Next
                                            Dim documento = Application.OpenForms.OfType(Of FacturaBoletaDocManual)().FirstOrDefault(Function(f) f.Visible)
                                            If documento IsNot Nothing Then documento.Aceptar("068") : Return
                                            Dim pago = Application.OpenForms.OfType(Of VentaRapidaRetailFormaPago)().FirstOrDefault(Function(f) f.Visible)
                                            If pago Is Nothing OrElse pagado Then Return
                                            pagado = True
                                            pago.EfectivoSoles_Actualizar(pago.S_Total)
                                            pago.Validar_Panel_Cobranza()
                                            pago.Imprimir()
                                        End Sub
            For vez = 1 To 2
                For Each codigo In {"2000100001", "1000100002", "1000100002"}
                    Ctl(pantalla, "busGeneral").Codigo = codigo
                Next
                Ctl(pantalla, "btnVendedor").Checked = True
                Ctl(pantalla, "busGeneral").Codigo = "1"
                pagado = False
                AddHandler Application.Idle, pagar
                pantalla.Cobrar()
                RemoveHandler Application.Idle, pagar
                Assert.Empty(Errores().Except(antes))
                Assert.Equal(0, CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Count)
            Next
        End Using
    End Sub

    ''' <summary>The quick sale answers its keys, as its buttons say: F4 turns the finder to the customer (Cliente [F4]) and F2 back to the
    ''' product. The ribbon's items did not answer their shortcuts, so a key changed nothing and the cashier had to click.</summary>
    <Fact>
    Public Sub Venta_rapida_responde_a_sus_teclas()
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Dim texto As Control = Ctl(pantalla, "busGeneral").popTexto
            ' The key as the keyboard sends it to the finder's box, through the program's message loop.
            Dim enviar = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethods(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).
                First(Function(x) x.Name = "PostMessage" AndAlso x.GetParameters().Length = 4)
            For Each tecla In {Keys.F4, Keys.F2}
                enviar.Invoke(Nothing, {texto.Handle, [Enum].ToObject(enviar.GetParameters()(1).ParameterType, &H100), New IntPtr(tecla), IntPtr.Zero})
                Dim esperado = If(tecla = Keys.F4, "Cliente: ", "Producto: ")
                Esperar(Function() CStr(Ctl(pantalla, "lbGeneral").Text) = esperado)
                Assert.Equal(esperado, CStr(Ctl(pantalla, "lbGeneral").Text))
            Next
        End Using
    End Sub

    ''' <summary>The quick sale costs a line at the product's unit cost (the finder's costo_unitario, the average of its entries; it gave the
    ''' newest kardex line's costo_movimiento, a line's total).</summary>
    <Fact>
    Public Sub Venta_rapida_toma_el_costo_unitario_del_producto()
        Dim producto = "PC" & (Now.Ticks Mod 100000000).ToString
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_categoria, codigo_linea, precio, codigo_estado) VALUES (@c, 'PRODUCTO COSTEADO', '01', 1, 1, 50, '01')", "@c", producto)
        For Each entrada In {New Decimal() {4, 40}, New Decimal() {2, 30}}
            TelviZo.BusinessLogic.Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 1, .Codigo_Documento = "007", .Fecha = Now.AddMinutes(-1),
                .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = producto, .Cantidad = entrada(0), .Costo_Movimiento = entrada(1)}})}, Nothing, Nothing, Nothing, Nothing)
        Next
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                Ctl(pantalla, "busGeneral").Codigo = producto
                Dim linea = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & producto & "'").Single()
                Assert.Equal(11.666667D, CDec(linea("costo_movimiento")))
            End Using
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE codigo_producto = @c", "@c", producto)
            Ejecutar("DELETE FROM almacen_saldo WHERE codigo_producto = @c", "@c", producto)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", producto)
        End Try
    End Sub

    ''' <summary>A quick sale from the register's warehouse (1), which received its product at S/ 45.00 while another warehouse received it at S/ 30.00,
    ''' takes it out at S/ 45.00, its warehouse's average, as in dollars (it left at the picker's S/ 37.50, the average over both warehouses).</summary>
    <Fact>
    Public Sub Venta_rapida_sale_al_costo_promedio_de_su_almacen()
        Dim producto = "PA" & (Now.Ticks Mod 100000000).ToString
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_categoria, codigo_linea, precio, codigo_estado, codigo_barras) " &
                 "VALUES (@c, 'PRODUCTO DOS ALMACENES', '01', 1, 1, 50, '01', @c)", "@c", producto)
        For Each entrada In {New Decimal() {2, 600}, New Decimal() {1, 900}}
            TelviZo.BusinessLogic.Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = CInt(entrada(0)), .IdMovimiento = 1, .Codigo_Documento = "007", .Fecha = Now.AddMinutes(-1),
                .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = producto, .Cantidad = 20, .Costo_Movimiento = entrada(1)}})}, Nothing, Nothing, Nothing, Nothing)
        Next
        Dim referencia = "PA" & Now.Ticks.ToString
        ConfigurationManager.AppSettings.Set("idalmacen", "1")
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Ctl(pantalla, "busGeneral").Codigo = producto
            GetType(VentaRapidaRetail).GetField("Codigo_Documento", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pantalla, "068")
            Ctl(pantalla, "txtoc").EditValue = referencia
            pantalla.Grabar_Documento_Venta(False)
        End Using
        Assert.Equal(45D, CDec(Ejecutar("SELECT d.costo_movimiento FROM detalle_kardex d JOIN kardex k ON k.idkardex = d.idkardex JOIN cabecera_documento c ON c.idtransaccion = k.idtransaccion " &
                                        "WHERE c.referencia = @r", "@r", referencia)))
    End Sub

    ''' <summary>A saved quick sale of two lines opens again in its edit screens (VentaRapidaRetailEditLocal as menu row 95 opens it,
    ''' VentaRapidaRetailEdit as Contabilizar Ventas does) with its lines, total and cash box, and its credit note's ticket gives the sale's
    ''' date as Fecha Ref: the header gave no documento_Ref_fecha, so Cargar stopped before the lines, and the cash box showed no name.</summary>
    <Fact>
    Public Sub Venta_rapida_grabada_se_abre_con_sus_lineas_y_su_caja()
        Dim fecha = Today.AddDays(-3)
        Dim BE = Venta.Nueva(118, fecha, "0001", Venta.Pago("001", "01", 177))
        BE.Detalles.Add(New Documento_Caja_BE.DetalleBE With {.Secuencia = 2, .Codigo_Producto = "1000100002", .Cantidad = 1, .Precio_Unitario = 59, .Importe_Total = 59,
            .Importe_Impuesto = 9, .Importe_SubTotal = 50, .flag_inafecto = "N"})
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Dim nota = Venta.Nota(-59, "07")
        nota.Idtransaccion_referencia = id
        nota.Documento_Ref = TelviZo.BusinessLogic.DocumentoVenta_BL.ObtenerCabecera(id, "").Documento
        Dim idNota = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(nota, Nothing, Nothing)
        Dim antes = Errores()
        For Each pantalla As Form In {New VentaRapidaRetailEditLocal With {.Codigo_Movimiento_Caja = id, .Codigo_documento = "03"},
                                      New VentaRapidaRetailEdit With {.Codigo_Movimiento_Caja = id, .Codigo_documento = "03"}}
            Using pantalla
                pantalla.Show()
                Assert.Equal(2, CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Count)
                Assert.Equal(177D, CDec(pantalla.GetType().GetField("S_Total", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pantalla)))
                Assert.Equal("CAJA 1 TIENDA DEMO", Ctl(pantalla, "cbCaja").Text)
            End Using
        Next
        Using pantalla As New VentaRapidaRetailEdit With {.Codigo_Movimiento_Caja = idNota, .Codigo_documento = "07"}
            pantalla.Show()
            pantalla.Imprimir_Ticket_NC(CStr(idNota), False)
        End Using
        Assert.Empty(Errores().Except(antes))
        Dim ticket = New DirectoryInfo(ConfigurationManager.AppSettings("ruta_impresion_pos")).GetFiles("*.txt").OrderBy(Function(f) f.LastWriteTime).Last()
        Assert.Contains("Fecha Ref : " & fecha.ToString("dd/MM/yyyy"), File.ReadAllText(ticket.FullName))
    End Sub

    ''' <summary>A saved sale reopened in VentaRapidaRetailEdit (as Contabilizar Ventas opens it) and VentaRapidaRetailEditLocal (menu 95) takes the
    ''' customer picked after typing letters on the on-screen keypad (flag_touch_panel True, Cliente, the keypad's Ent): the finder answered under a
    ''' search kind that the screens' handler did not take, so the sale kept its customer.</summary>
    <Fact>
    Public Sub Venta_reabierta_toma_el_cliente_buscado_con_el_teclado_en_pantalla()
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118)), Nothing, Nothing)
        ConfigurationManager.AppSettings.Set("flag_touch_panel", "True")
        Try
            For Each pantalla As Form In {New VentaRapidaRetailEdit With {.Codigo_Movimiento_Caja = id, .Codigo_documento = "03"},
                                          New VentaRapidaRetailEditLocal With {.Codigo_Movimiento_Caja = id, .Codigo_documento = "03"}}
                Using pantalla
                    pantalla.Show()
                    Ctl(pantalla, "btnCliente").Checked = True
                    Dim letras As UC_Letras = Ctl(pantalla, "UcLetras")
                    letras.EditValue = "CLIENTE"
                    letras.Ent()
                    Ctl(pantalla, "busGeneral").Codigo = "15"
                    Assert.Equal("CLIENTE DEMO S.A.C.", Ctl(pantalla, "DockPanel2").Text)
                End Using
            Next
        Finally
            ConfigurationManager.AppSettings.Set("flag_touch_panel", "False")
        End Try
    End Sub

    ''' <summary>A quick sale's pre-printed Factura (001, doc_factura_manual) reopened in VentaRapidaRetailEditLocal (menu 95) offers Vista Previa,
    ''' which previews it with its line, its amount positive as the total (its stock exit's row gave no codigo_documento, which stopped the preview).</summary>
    <Fact>
    Public Sub Factura_manual_reabierta_muestra_su_vista_previa()
        Dim BE = Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59))
        BE.Codigo_Documento = "001" : BE.Flag_pos_manual = "S" : BE.Documento = "001-0000090"
        Dim salida As New Kardex_BE With {.IdAlmacen = 1, .Fecha = Today, .Codigo_Documento = "PS", .Codigo_Moneda = "01", .IdMovimiento = 2,
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Secuencia = 1, .Fecha = Today, .Codigo_Producto = Venta.Producto, .Cantidad = 1, .flag_consignacion = ""}}}
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, salida, Nothing)
        Dim antes = Errores(), previas = Application.OpenForms.Cast(Of Form).ToList()
        Using pantalla As New VentaRapidaRetailEditLocal With {.Codigo_Movimiento_Caja = id, .Codigo_documento = "001"}
            pantalla.Show()
            Dim vista As DevExpress.XtraBars.BarItem = Ctl(pantalla, "btnVistaPrevia")
            Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, vista.Visibility)
            vista.PerformClick()
        End Using
        Assert.Empty(Errores().Except(antes))
        Using previa = Application.OpenForms.Cast(Of Form).Except(previas).Single()
            Dim texto = previa.Controls.OfType(Of TextBox).Single().Text
            Assert.Contains(CStr(Ejecutar("SELECT producto FROM producto WHERE codigo_producto = @p", "@p", Venta.Producto)), texto)
            Assert.DoesNotContain("-59", texto)   ' its line's amount as the total, positive
        End Using
    End Sub

    ''' <summary>The quick sale's ticket (VentaRapidaRetail.Imprimir_Ticket in the electronic demo store) carries the sale's own number, the one
    ''' its XML and the database give, not the document kind's abbreviation.</summary>
    <Fact>
    Public Sub Ticket_de_venta_rapida_lleva_el_numero_del_documento()
        Dim BE = Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59))
        BE.Codigo_Documento = "068"
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            BE.Idtransaccion = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
            GetType(VentaRapidaRetail).GetField("BE", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pantalla, BE)
            pantalla.Imprimir_Ticket(CStr(BE.Idtransaccion), True)
        End Using
        Assert.Equal(BE.Documento, CStr(Ejecutar("SELECT documento FROM cabecera_documento WHERE idtransaccion = @id", "@id", BE.Idtransaccion)))
        Dim ticket = Directory.GetFiles(Path.Combine(ConfigurationManager.AppSettings("ruta_impresion_pos"), "impresora"), BE.Documento & "_*.txt").Single()
        Assert.Contains(" " & BE.Documento, File.ReadAllText(ticket))
    End Sub

    ''' <summary>A company address (direccion_empresa) shorter than the ticket's two address lines still gives the quick sale's ticket,
    ''' with the address.</summary>
    <Fact>
    Public Sub Ticket_de_venta_rapida_con_direccion_corta()
        Dim BE = Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59))
        BE.Codigo_Documento = "068"
        Dim direccion = ConfigurationManager.AppSettings("direccion_empresa")
        ConfigurationManager.AppSettings.Set("direccion_empresa", "AV. LOS OLIVOS 250 - LIMA")
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                BE.Idtransaccion = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
                GetType(VentaRapidaRetail).GetField("BE", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pantalla, BE)
                pantalla.Imprimir_Ticket(CStr(BE.Idtransaccion), True)
            End Using
        Finally
            ConfigurationManager.AppSettings.Set("direccion_empresa", direccion)
        End Try
        Dim ticket = Directory.GetFiles(Path.Combine(ConfigurationManager.AppSettings("ruta_impresion_pos"), "impresora"), BE.Documento & "_*.txt").Single()
        Assert.Contains("AV. LOS OLIVOS 250 - LIMA", File.ReadAllText(ticket))
    End Sub

    ''' <summary>The Ecuador quick sale's ticket in the electronic demo store, when the cashier answers No to printing (Imprimir_Ticket with
    ''' Imprimir False), goes to its file only, not to the ticket printer.</summary>
    <Fact>
    Public Sub Ticket_de_venta_rapida_EC_que_no_se_imprime_no_va_a_la_impresora()
        Dim BE = Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59))
        BE.Codigo_Documento = "068"
        Dim impresora = Directory.CreateDirectory(Path.Combine(ConfigurationManager.AppSettings("ruta_impresion_pos"), "impresora")).FullName
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetailEC = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetailEC"))
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            BE.Idtransaccion = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
            GetType(VentaRapidaRetailEC).GetField("BE", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pantalla, BE)
            Dim antes = Errores()
            pantalla.Imprimir_Ticket(CStr(BE.Idtransaccion), False)
            Assert.Empty(Errores().Except(antes))
        End Using
        Assert.Empty(Directory.GetFiles(impresora, "B*" & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000") & "_*.txt"))
    End Sub

    ''' <summary>95 (VentaRapidaRetailEditLocal) reprints an electronic quick sale with its IGV (OP. I.G.V.), which the header it loads gave as 0.</summary>
    <Fact>
    Public Sub Reimpresion_de_venta_rapida_lleva_su_igv()
        Dim BE = Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59))
        BE.Codigo_Documento = "068"
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Using pantalla As New VentaRapidaRetailEditLocal With {.Codigo_Movimiento_Caja = id, .Codigo_documento = "068"}
            pantalla.Show()
            pantalla.Imprimir_Ticket_FT_BV(CStr(id), True)
        End Using
        Dim ticket = New DirectoryInfo(Path.Combine(ConfigurationManager.AppSettings("ruta_impresion_pos"), "impresora")).GetFiles("B*.txt").OrderBy(Function(f) f.LastWriteTime).Last()
        Assert.Matches("OP\. I\.G\.V\. S/ +9\.00", File.ReadAllText(ticket.FullName))
    End Sub

    ''' <summary>Paying with points (setting flag_pago_puntos S): the customer picked in the quick sale brings its card's balance, points are applied
    ''' and the total the sale charges (S_Total, as Cobrar hands it to the payment dialog) is net of them. The card of the demo customer 15 first earns
    ''' points on a sale (as Grabar_Documento_Venta saves it).</summary>
    <Fact>
    Public Sub Venta_rapida_paga_parte_con_los_puntos_del_cliente()
        Dim ganada = Venta.Nueva(100, Today, "0001", Venta.Pago("001", "01", 100))
        ganada.Idpersona = 15 : ganada.Puntos_ganados = 10
        TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(ganada, Nothing, Nothing, Puntos:=New Puntos_Chic_BE With {.idtarjeta = 2, .porcentaje = "0.05"})
        Dim saldo = CDec(New TelviZo.BusinessLogic.Puntos_BL().saldoPorTarjeta(2, "T").Rows(0)("puntos_disponibles"))
        ConfigurationManager.AppSettings.Set("flag_pago_puntos", "S")
        Try
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of MensajeSimple).ToList()
                                           f.Close()
                                       Next
                                   End Sub
                t.Start()
                Using principal As New Principal
                    principal.Show()
                    Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                    Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                    Ctl(pantalla, "btnCliente").Checked = True
                    Ctl(pantalla, "busGeneral").Codigo = "15"
                    Assert.Equal(saldo, CDec(Ctl(pantalla, "txtPuntosDisponibles").EditValue))
                    Dim aplicados = CDec(Ctl(pantalla, "txtPuntosAplicados").EditValue)
                    Assert.True(aplicados > 0)
                    pantalla.Actualizar_Labels()
                    Dim bruto = CDec(CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Compute("SUM(importe_total)", ""))
                    Assert.Equal(bruto - aplicados, CDec(GetType(VentaRapidaRetail).GetField("S_Total", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pantalla)))
                End Using
            End Using
        Finally
            ConfigurationManager.AppSettings.Set("flag_pago_puntos", "N")
        End Try
    End Sub

    ''' <summary>The sale's stock movement (VentaRapidaRetail.Grabar_Kardex) is the one the register's settings name, and it is an exit.</summary>
    <Fact>
    Public Sub Venta_saca_del_stock_con_el_movimiento_de_la_configuracion()
        Dim kardex As New Kardex_BE With {.IdAlmacen = 1, .Fecha = Today, .Codigo_Documento = "PS", .Codigo_Moneda = "01", .Glosa = "SALIDA POR VENTA ",
            .IdMovimiento = CInt(System.Configuration.ConfigurationManager.AppSettings("mov_sal_venta_pos")),
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Secuencia = 1, .Fecha = Today, .Codigo_Producto = Venta.Producto, .Cantidad = 1, .flag_consignacion = ""}}}
        Dim id = TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118)), kardex, Nothing)
        Assert.Equal("S", Ejecutar("SELECT tipo_movimiento FROM kardex WHERE idtransaccion = @id", "@id", id))
    End Sub

    ''' <summary>Quick sales saved from one VentaRapidaRetail (Grabar_Documento_Venta, as Cobrar saves them), each with its reference; gives their idtransaccion.</summary>
    Private Function VentasRapidas(documento As String, ParamArray referencias() As String) As Integer()
        ' The register's warehouse as the program starts with it: a sale line dialog opened by an earlier test (Tran_Documento_Venta_No_Registrado) sets idalmacen to its own.
        ConfigurationManager.AppSettings.Set("idalmacen", "1")
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            For Each referencia In referencias
                Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                GetType(VentaRapidaRetail).GetField("Codigo_Documento", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pantalla, documento)
                Ctl(pantalla, "txtoc").EditValue = referencia
                pantalla.Grabar_Documento_Venta(False)
            Next
        End Using
        Return referencias.Select(Function(r) CInt(Ejecutar("SELECT idtransaccion FROM cabecera_documento WHERE referencia = @r", "@r", r))).ToArray()
    End Function

    ''' <summary>A quick electronic boleta (068, Ticket Boleta in the electronic store) is stored as not manual and 95 (VentaRapidaRetailEditLocal) prints it
    ''' again: the settings doc_comprobante_* held 01/03/07, so 068 was stored as manual, which 95's Imprimir skips; and the lines 95 reads lacked codisunat and
    ''' tipo_impuesto, which its electronic ticket sums by.</summary>
    <Fact>
    Public Sub Boleta_electronica_de_venta_rapida_no_es_manual_y_se_reimprime()
        Dim id = VentasRapidas("068", "BVE" & Now.Ticks.ToString)(0)
        Assert.Equal("N", Ejecutar("SELECT flag_docmanual FROM cabecera_documento WHERE idtransaccion = @id", "@id", id))
        Dim numero = CInt(Ejecutar("SELECT numero_documento FROM cabecera_documento WHERE idtransaccion = @id", "@id", id))
        Using pantalla As New VentaRapidaRetailEditLocal With {.Codigo_Movimiento_Caja = id, .Codigo_documento = "068"}
            pantalla.Show()
            pantalla.Imprimir_Ticket_FT_BV(CStr(id), True)
        End Using
        Assert.Single(Directory.GetFiles(Path.Combine(ConfigurationManager.AppSettings("ruta_impresion_pos"), "impresora"), "B003-" & numero.ToString("0000000") & "_*.txt"))
    End Sub

    ''' <summary>Two sales in a row from one quick-sale screen, which keeps one Kardex_BE for them: each stock exit takes the warehouse's next number
    ''' (the first exit's number stayed in the object and the second sale reused it).</summary>
    <Fact>
    Public Sub Ventas_seguidas_de_una_pantalla_salen_con_numeros_distintos()
        Dim ids = VentasRapidas("068", "PS1" & Now.Ticks.ToString, "PS2" & Now.Ticks.ToString)
        Dim numero = Function(id As Integer) CInt(Ejecutar("SELECT numero_documento FROM kardex WHERE idtransaccion = @id ORDER BY idkardex DESC", "@id", id))
        Assert.True(numero(ids(1)) > numero(ids(0)))
    End Sub

    ''' <summary>A quick sale charged as a pre-printed Boleta (Cobrar, (B)oleta: the dialog's key B gives 002) to the walk-in customer (DNI): it is saved as
    ''' 002 with the boleta's series (B001) and its number, and its ticket printed; the seed named 002 the fee receipt, which had no series, so
    ''' Cobrar stopped (No se encontro ninguna Serie para el documento seleccionado) and nothing was saved.</summary>
    <Fact>
    Public Sub Cobro_de_venta_rapida_con_boleta_la_graba_como_002_con_su_serie()
        Dim referencia = "BOL" & Now.Ticks.ToString
        ConfigurationManager.AppSettings.Set("idalmacen", "1")
        Dim antes = Errores()
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Dim pagado = False
            Dim pagar As EventHandler = Sub(s, e)
                                            For Each f In Application.OpenForms.OfType(Of Encuesta)().ToList()
                                                f.Close()
                                            Next
                                            For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion)().ToList()
                                                f.Aceptar(True)
                                            Next
                                            Dim documento = Application.OpenForms.OfType(Of FacturaBoletaDocManual)().FirstOrDefault(Function(f) f.Visible)
                                            If documento IsNot Nothing Then documento.Aceptar("002") : Return   ' what its key B does
                                            Dim pago = Application.OpenForms.OfType(Of VentaRapidaRetailFormaPago)().FirstOrDefault(Function(f) f.Visible)
                                            If pago Is Nothing OrElse pagado Then Return
                                            pagado = True
                                            pago.EfectivoSoles_Actualizar(pago.S_Total)
                                            pago.Validar_Panel_Cobranza()
                                            pago.Imprimir()
                                        End Sub
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Ctl(pantalla, "btnVendedor").Checked = True
            Ctl(pantalla, "busGeneral").Codigo = "1"
            Ctl(pantalla, "txtoc").EditValue = referencia
            AddHandler Application.Idle, pagar
            pantalla.Cobrar()
            RemoveHandler Application.Idle, pagar
        End Using
        Assert.Empty(Errores().Except(antes))
        Dim numero = CInt(Ejecutar("SELECT numero_actual FROM documento_serie WHERE codigo_documento = '002' AND numero_serie = 1"))
        Assert.Equal("002 1 " & numero, Ejecutar("SELECT codigo_documento || ' ' || numero_serie || ' ' || numero_documento FROM cabecera_documento WHERE referencia = @r", "@r", referencia))
        Assert.Single(Directory.GetFiles(Path.Combine(ConfigurationManager.AppSettings("ruta_impresion_pos"), "impresora"), "B001-" & numero.ToString("00000000") & "_*.txt"))
    End Sub

    ''' <summary>A factura to the RUC customer 15, then on the same quick-sale screen a boleta for the walk-in customer: Validar_Documento takes
    ''' the boleta (Limpiar left the customer's identity type at the RUC's "01", so it was refused), and the boleta is stored with the seeded generic
    ''' customer (codigo_auxiliar_pos was 00000000, so it was stored with idpersona 0 and no name).</summary>
    <Fact>
    Public Sub Boleta_al_cliente_generico_tras_una_factura_en_la_misma_pantalla()
        Dim referencia = "BCG" & Now.Ticks.ToString
        Using principal As New Principal
            principal.Show()
            Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Dim documento = GetType(VentaRapidaRetail).GetField("Codigo_Documento", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Ctl(pantalla, "btnCliente").Checked = True
            Ctl(pantalla, "busGeneral").Codigo = "15"
            Assert.True(pantalla.Validar_Documento("067"))
            documento.SetValue(pantalla, "067")
            pantalla.Grabar_Documento_Venta(False)
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Assert.True(pantalla.Validar_Documento("068"))
            documento.SetValue(pantalla, "068")
            Ctl(pantalla, "txtoc").EditValue = referencia
            pantalla.Grabar_Documento_Venta(False)
        End Using
        Assert.Equal("CLIENTES VARIOS", Ejecutar("SELECT p.persona FROM cabecera_documento c JOIN persona p ON p.idpersona = c.idpersona WHERE c.referencia = @r", "@r", referencia))
        ' nor with the factura customer's RUC identity type (6), which its XML gave the walk-in customer
        Assert.NotEqual("6", CStr(Ejecutar("SELECT COALESCE(tipo_identidad_sunat, '') FROM cabecera_documento WHERE referencia = @r", "@r", referencia)))
    End Sub

    ''' <summary>A sale of Venta Rápida (93) to a registered customer while a cross promotion of its line's category is in force (flag_promocion_cruzada
    ''' True) is saved and earns the customer the promotion: the promotions in force came without idcategoria, which the sale matches its lines by,
    ''' so it stopped ("Column 'idcategoria' does not belong to table") and nothing was saved.</summary>
    <Fact>
    Public Sub Venta_rapida_con_promocion_cruzada_vigente_se_graba()
        Dim referencia = "PCR" & Now.Ticks.ToString
        Dim BL As New TelviZo.BusinessLogic.PromocionesCruzadas_BL
        Dim BE As New PromocionesCruzadas_BE With {.nom_promocion = "CRUZADA " & referencia, .titulo = "CRUZADA", .fecha_inicio = Today, .fecha_fin = Today.AddDays(1),
            .vigencia_inicio = Today, .vigencia_fin = Today.AddDays(30), .importe_minimo = 1, .flag_stock_max = "S", .stock_max = 100,
            .sucursales = New List(Of PromocionesCruzadas_BE.SucursalesBE) From {New PromocionesCruzadas_BE.SucursalesBE With {.idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))}},
            .categorias = New List(Of PromocionesCruzadas_BE.CategoriasBE) From {New PromocionesCruzadas_BE.CategoriasBE With {.idcategoria = 1}}}
        BL.nuevo(BE)
        ConfigurationManager.AppSettings.Set("flag_promocion_cruzada", "True")
        Try
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is MensajeSimple OrElse x.GetType().Name = "MessageBoxForm").ToList()
                                           f.Close()
                                       Next
                                   End Sub
                t.Start()
                Using principal As New Principal
                    principal.Show()
                    Dim pantalla As VentaRapidaRetail = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                    Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                    Ctl(pantalla, "btnCliente").Checked = True
                    Ctl(pantalla, "busGeneral").Codigo = "15"
                    GetType(VentaRapidaRetail).GetField("Codigo_Documento", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pantalla, "068")
                    Ctl(pantalla, "txtoc").EditValue = referencia
                    pantalla.Grabar_Documento_Venta(False)
                End Using
            End Using
        Finally
            ConfigurationManager.AppSettings.Set("flag_promocion_cruzada", "False")
            Ejecutar("UPDATE promocion_cruzada SET codigo_estado = '05' WHERE idpromocion_cruzada = @id", "@id", BE.idpromocion_cruzada)
        End Try
        Assert.Equal(BE.idpromocion_cruzada, CInt(Ejecutar("SELECT c.idpromocion_cruzada FROM promocion_cruzada_cliente c JOIN cabecera_documento d ON d.idtransaccion = c.idtransaccion " &
                                                           "WHERE d.referencia = @r", "@r", referencia)))
    End Sub

    ''' <summary>The same sale in Venta Rápida (93) and its Ecuador screen while two cross promotions of its line's category are in force, the older
    ''' one with a minimum the sale does not reach: the customer earns the one whose minimum the sale reaches (the amount was added up over both
    ''' rows and judged against the last row's minimum, and the first row's promotion was recorded).</summary>
    <Fact>
    Public Sub Venta_rapida_gana_la_promocion_cruzada_cuyo_minimo_alcanza()
        Dim BL As New TelviZo.BusinessLogic.PromocionesCruzadas_BL
        Dim Promocion = Function(minimo As Decimal) New PromocionesCruzadas_BE With {.nom_promocion = "CRUZADA " & minimo & " " & Now.Ticks, .titulo = "CRUZADA",
            .fecha_inicio = Today, .fecha_fin = Today.AddDays(1), .vigencia_inicio = Today, .vigencia_fin = Today.AddDays(30), .importe_minimo = minimo, .flag_stock_max = "S", .stock_max = 100,
            .sucursales = New List(Of PromocionesCruzadas_BE.SucursalesBE) From {New PromocionesCruzadas_BE.SucursalesBE With {.idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))}},
            .categorias = New List(Of PromocionesCruzadas_BE.CategoriasBE) From {New PromocionesCruzadas_BE.CategoriasBE With {.idcategoria = 1}}}
        For Each formulario In {"VentaRapidaRetail", "VentaRapidaRetailEC"}
            Dim Alta = Promocion(100000), Baja = Promocion(1)
            BL.nuevo(Alta)
            BL.nuevo(Baja)
            ConfigurationManager.AppSettings.Set("flag_promocion_cruzada", "True")
            Try
                Using t As New Timer With {.Interval = 200}
                    AddHandler t.Tick, Sub()
                                           For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is MensajeSimple OrElse x.GetType().Name = "MessageBoxForm").ToList()
                                               f.Close()
                                           Next
                                       End Sub
                    t.Start()
                    Using principal As New Principal
                        principal.Show()
                        Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
                        Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                        Ctl(pantalla, "btnCliente").Checked = True
                        Ctl(pantalla, "busGeneral").Codigo = "15"
                        pantalla.GetType().GetField("Codigo_Documento", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(pantalla, "068")
                        CObj(pantalla).Grabar_Documento_Venta(False)
                    End Using
                End Using
            Finally
                ConfigurationManager.AppSettings.Set("flag_promocion_cruzada", "False")
                Ejecutar("UPDATE promocion_cruzada SET codigo_estado = '05' WHERE idpromocion_cruzada IN (@a, @b)", "@a", Alta.idpromocion_cruzada, "@b", Baja.idpromocion_cruzada)
            End Try
            Assert.Equal(Baja.idpromocion_cruzada, CInt(Ejecutar("SELECT string_agg(CAST(idpromocion_cruzada AS varchar), ' ') FROM promocion_cruzada_cliente WHERE idpromocion_cruzada IN (@a, @b)",
                                                                 "@a", Alta.idpromocion_cruzada, "@b", Baja.idpromocion_cruzada)))
        Next
    End Sub

    ''' <summary>The voucher item (Vale Consumo) of Venta Rápida (93) and of its Ecuador screen, checked in a sale to a customer paying with vouchers,
    ''' opens the voucher dialog once; choosing products afterwards, which unchecks it, opens none (it opened again unasked, and closing it
    ''' dropped the vouchers taken).</summary>
    <Fact>
    Public Sub Venta_rapida_no_reabre_los_vales_al_desmarcarlos()
        For Each formulario In {"VentaRapidaRetail", "VentaRapidaRetailEC"}
            Dim vales = 0
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of VentaRapidaVale)().Where(Function(x) x.Visible).ToList()
                                           vales += 1
                                           f.Close()
                                       Next
                                   End Sub
                t.Start()
                Using principal As New Principal
                    principal.Show()
                    Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
                    Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
                    Ctl(pantalla, "btnCliente").Checked = True
                    Ctl(pantalla, "busGeneral").Codigo = "15"
                    Ctl(pantalla, "rgPagaCon").EditValue = "V"
                    Ctl(pantalla, "btnVale").Checked = True
                    Ctl(pantalla, "btnProducto").Checked = True
                End Using
            End Using
            Assert.Equal(1, vales)
        Next
    End Sub

    ''' <summary>A currency exchange at the register (CambioDineroEdit new, as the closing and the menu open it): soles out, dollars in at the
    ''' rate of the settings.</summary>
    <Fact>
    Public Sub Cambio_de_dinero_guarda_las_monedas_y_el_importe_cambiado()
        Dim glosa = "CAMBIO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using pantalla As New CambioDineroEdit
            pantalla.Id_Registro = 0
            pantalla.Show()
            Application.DoEvents()
            Ctl(pantalla, "txtGlosa").EditValue = glosa
            Ctl(pantalla, "txtImporte").EditValue = 75D
            Ctl(pantalla, "btnGrabar").PerformClick()
        End Using
        Assert.Equal("01-02", CStr(Ejecutar("SELECT moneda_origen || '-' || moneda_cambio FROM cambio_dinero_caja WHERE glosa = @g", "@g", glosa)))
        Assert.Equal(20D, CDec(Ejecutar("SELECT importe_cambio FROM cambio_dinero_caja WHERE glosa = @g", "@g", glosa)))
    End Sub

    ''' <summary>A new loan of assets (Comodato > Nuevo) is saved with its document, customer and seller picked in the header's finders,
    ''' and the two returnable containers (category 06) ticked in its product picker (Agregar), whose quantities show in the Cantidad column.</summary>
    <Fact>
    Public Sub Comodato_nuevo_se_graba_con_su_cabecera()
        Dim antes = CInt(Ejecutar("SELECT COALESCE(MAX(idcomodato), 0) FROM comodato"))
        Dim buscado = False
        Using pantalla As New ComodatoEdit
            pantalla.Show()
            Ctl(pantalla, "busDocumento").Codigo = "033"
            Ctl(pantalla, "cboClientes").Codigo = "15"
            Ctl(pantalla, "cboVendedor").Codigo = "1"
            Assert.Equal("20601234565", CStr(Ctl(pantalla, "txtRuc").EditValue))
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of ProductosInvetarios).Where(Function(x) x.Visible).ToList()
                                           Dim tb = TryCast(Ctl(f, "gcProductos").DataSource, DataTable)
                                           If tb Is Nothing OrElse tb.Select("codigo_producto IN ('6000100001', '6000100002')").Length < 2 Then
                                               If Not buscado Then buscado = True : Ctl(f, "btnBuscar").PerformClick()
                                               Continue For
                                           End If
                                           For Each r In tb.Select("codigo_producto IN ('6000100001', '6000100002')")
                                               r("ok") = True : r("cantidad") = 3D
                                           Next
                                           Ctl(f, "btnGrabar").PerformClick()
                                       Next
                                       For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                           f.Aceptar(True)
                                       Next
                                   End Sub
                t.Start()
                Ctl(pantalla, "btnAgregar").PerformClick()
                Assert.Equal(3D, CDec(Ctl(pantalla, "GridView2").GetRowCellValue(0, Ctl(pantalla, "ColCantidad"))))
                Ctl(pantalla, "btnGuardar").PerformClick()
            End Using
        End Using
        Dim id = CInt(Ejecutar("SELECT MAX(idcomodato) FROM comodato WHERE idcomodato > @a AND idpersona = 15 AND idvendedor = 1 AND codigo_documento = '033'", "@a", antes))
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM comodato_detalle WHERE idcomodato = @id AND cantidad = 3", "@id", id)))
    End Sub

    ''' <summary>Cierre de Caja (its menu row) on a past day of the register's sales in soles and dollars with change and an uncollected wholesale
    ''' credit invoice billed on the register's account (as Facturar Guias does): the totals show the soles cash net of the change, Cerrar Deposito saves the closing with its lines on the branch's deposit
    ''' accounts, pressed again it is pending, the ticket prints with the dollars at the register's rate, the register's units, documents and discounts
    ''' only (not the invoice's discounted line, nor a ticket credit note's line as a price change), and lists the day's Ticket Boleta (068, which the POS issues with electronic invoicing on) in its
    ''' section, and the next day closes in the same window.</summary>
    <Fact>
    Public Sub Cierre_de_caja_con_factura_al_credito_se_graba_en_las_cuentas_de_la_sucursal()
        Dim dia = Today.AddDays(-New Random().Next(400, 30000))
        Dim boleta = Venta.Nueva(200, dia, "0001", Venta.Pago("001", "01", 110), Venta.Pago("000", "01", -10), Venta.Pago("001", "02", 20), Venta.Pago("002", "01", 25))
        boleta.Codigo_Documento = "068"   ' a Ticket Boleta, as the electronic register issues it
        TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(boleta, Nothing, Nothing)
        Dim nota = Venta.Nota(-50, "069")   ' a ticket credit note: its line at the list price, negated
        nota.Fecha = dia : nota.Detalles(0).Precio_Unitario_Real = 50
        TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(nota, Nothing, Nothing)
        TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoComercial(Venta.Nueva(50, dia.AddDays(1), "0001", Venta.Pago("001", "01", 50)), Nothing, Nothing)
        Dim factura As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = dia,
            .Fecha_Vencimiento = dia.AddDays(30), .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = 328.8D, .Codigo_Banco = "01", .Cuenta_Banco = "0001",
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE) From {New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1,
            .Precio_Unitario = 328.8D, .Porc_Descuento = 10, .Importe_Total = 328.8D}}}
        TelviZo.BusinessLogic.Documento_Transaccion_BL.Nuevo(factura, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' 30.00 of it collected in cash at the register (Facturacion's Grabar): its payment and the cash it leaves in the register
        Dim cobro = Venta.Pago("001", "01", 30) : cobro.Fecha = dia
        TelviZo.BusinessLogic.Documento_Caja_BL.NuevoMovimiento(New Documento_Caja_BE With {.Codigo_Movimiento_Caja = factura.IdTransaccion, .Movimientos = New List(Of Documento_Caja_BE.MovimientoBE) From {cobro}},
            New Movimiento_Caja_Venta_BE With {.Grabar = True, .Codigo_Banco = "01", .Cuenta_Banco = "0001", .Fecha = dia, .Glosa = "INGRESO DE DINERO POR VENTA", .Codigo_Moneda = "01",
            .Codigo_Tipo_MovimientoCaja = "001", .Tipo_Cambio = 3.75D, .Indicador = 1, .Importe = 30})
        Dim antes = Errores()
        Using principal As New Principal
            principal.Show()
            Dim cierre As CierreCaja = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "CierreCaja"))
            Terminado(Ctl(cierre, "BackgroundWorker1"))
            Assert.Equal("CAJA 1 TIENDA DEMO", Ctl(cierre, "cbCaja").Text)
            Ctl(cierre, "deFechaInicio").EditValue = dia
            cierre.Buscar()
            Terminado(Ctl(cierre, "BackgroundWorker1"))
            Assert.Equal({"130.00", "20.00", "25.00"}, {Ctl(cierre, "txtEfectivo_S").Text, Ctl(cierre, "txtEfectivo_D").Text, Ctl(cierre, "txtVentasTarjetas").Text})
            DirectCast(Ctl(cierre, "btnCerrarDeposito"), DevExpress.XtraBars.BarItem).PerformClick()
            DirectCast(Ctl(cierre, "btnCerrarDeposito"), DevExpress.XtraBars.BarItem).PerformClick()   ' again: Cierre con Deposito Pendiente
            cierre.Imprimir_Ticket()
            Terminado(Ctl(cierre, "BackgroundWorker2"))
            Ctl(cierre, "deFechaInicio").EditValue = dia.AddDays(1)
            cierre.Buscar()
            Terminado(Ctl(cierre, "BackgroundWorker1"))
            DirectCast(Ctl(cierre, "btnCerrarDeposito"), DevExpress.XtraBars.BarItem).PerformClick()
        End Using
        Assert.Empty(Errores().Except(antes))
        Dim ticket = New DirectoryInfo(ConfigurationManager.AppSettings("ruta_impresion_pos")).GetFiles("*.txt").OrderBy(Function(f) f.LastWriteTime).Last()
        Dim texto = File.ReadAllText(ticket.FullName)
        Assert.Matches("Total en S/ +: +230\.00", texto)
        Assert.Matches("UNID\. VENDIDAS +1\.00", texto)
        Assert.Matches(" -{11}\r\n +150\.00\r\n", texto)   ' DOCUMENTOS EMITIDOS: the register's ticket and credit note only
        Assert.DoesNotContain("328.80", texto)
        Assert.DoesNotContain("APLICADO", texto)
        Assert.DoesNotContain("VENDIDO", texto)   ' the credit note's line is no price change
        Assert.DoesNotContain("FONDO DE CAJA", texto)   ' the collection is cash, deposited with the sales'
        Assert.Matches("TICKET BOLETA(.|\n)*TB/" & boleta.Documento & " ", texto)
        Assert.Equal(50D, CDec(Ejecutar("SELECT venta_efectivo_soles FROM cierre_caja_deposito WHERE fecha_cierre = @d AND cuenta_banco = '0001'", "@d", dia.AddDays(1))))
        Assert.Equal("01 001 130.00 20.00 2", Ejecutar("SELECT a.codigo_moneda_soles || ' ' || a.cuenta_banco_soles || ' ' || a.venta_efectivo_soles || ' ' || " &
                                                   "a.venta_efectivo_dolares || ' ' || (SELECT COUNT(*) FROM cierre_caja_deposito_detalle d WHERE d.idcierre = a.idcierre) " &
                                                   "FROM cierre_caja_deposito a WHERE a.fecha_cierre = @d AND a.cuenta_banco = '0001'", "@d", dia))
    End Sub

    ''' <summary>Bandeja de Cierre de Caja (its menu row): Cierre Deposito deposits the ticked closings not yet deposited together, with their cash
    ''' and its operation numbers, under one deposit group; a listed day left unticked stays pending.</summary>
    <Fact>
    Public Sub Bandeja_deposita_los_cierres_pendientes_juntos()
        Dim dia = Today.AddDays(-New Random().Next(400, 30000))
        For Each d In {dia, dia.AddDays(1), dia.AddDays(2)}
            TelviZo.BusinessLogic.CierreCaja_BL.Nuevo(New CierreCaja_BE With {.FECHA_CIERRE = d, .FECHA_DEPOSITO = Now, .VENTA_EFECTIVO_SOLES = 100, .VENTA_EFECTIVO_DOLARES = 10,
                                                     .IDEMPRESA = 1, .IDSUCURSAL = 1, .CODIGO_BANCO = "01", .CUENTA_BANCO = "0001", .CODIGO_ESTADO = "43", .OBSERVACION = "", .USUARIO_CREACION = "ADMIN"}, Nothing, "")
        Next
        Using principal As New Principal
            principal.Show()
            Dim bandeja As BandejaCierreCaja = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "BandejaCierreCaja"))
            Terminado(Ctl(bandeja, "BackgroundWorker1"))
            Ctl(bandeja, "deFechaInicio").EditValue = dia
            Ctl(bandeja, "deFechaFin").EditValue = dia.AddDays(2)
            bandeja.Buscar()
            Terminado(Ctl(bandeja, "BackgroundWorker1"))
            Assert.Equal(Enumerable.Repeat("POR DEPOSITAR", 3), CType(Ctl(bandeja, "GridControl1").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ESTADO"))))
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of CierreDepositoMasivo).ToList()
                                           t.Stop()
                                           Dim filas = CType(Ctl(f, "gcDetalle"), Control).Controls.OfType(Of DataGridView)().Single()
                                           For i = 0 To 1   ' the user ticks the first two days
                                               Marcar(filas.Rows(i).Cells(filas.Columns.OfType(Of DataGridViewCheckBoxColumn)().First().Index))
                                               Application.DoEvents()
                                           Next
                                           Ctl(f, "txtTotalVentasSSNroOperacion").Text = "123"
                                           Ctl(f, "txtTotalVentasUSSNroOperacion").Text = "456"
                                           f.Grabar()
                                       Next
                                   End Sub
                t.Start()
                DirectCast(Ctl(bandeja, "btnCerrarDeposito"), DevExpress.XtraBars.BarItem).PerformClick()
            End Using
            Dim deposito As String = Nothing   ' the deposited day reopened in Cierre de Caja shows its deposit read-only
            Dim cierre As CierreCaja = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "CierreCaja"))
            Terminado(Ctl(cierre, "BackgroundWorker1"))
            Ctl(cierre, "deFechaInicio").EditValue = dia
            cierre.Buscar()
            Terminado(Ctl(cierre, "BackgroundWorker1"))
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of CierreDeposito).Where(Function(x) x.Visible).ToList()
                                           deposito = Ctl(f, "btnGrabar").Enabled & " " & Ctl(f, "txtTotalVentasSSNroOperacion").Text
                                           f.Close()
                                       Next
                                   End Sub
                t.Start()
                DirectCast(Ctl(cierre, "btnCerrarDeposito"), DevExpress.XtraBars.BarItem).PerformClick()
            End Using
            Assert.Equal("False 123", deposito)
        End Using
        Assert.True(IsDBNull(Ejecutar("SELECT idgrupodeposito FROM cierre_caja_deposito WHERE fecha_cierre = @d AND cuenta_banco = '0001'", "@d", dia.AddDays(2))))
        Assert.Equal("1 15 123 456 002-001-01", Ejecutar("SELECT COUNT(DISTINCT idgrupodeposito) || ' ' || MIN(codigo_estado) || ' ' || MIN(numero_operacion_soles) || ' ' || MIN(numero_operacion_dolares) || ' ' || " &
                                                   "MIN(codigo_banco_soles || '-' || cuenta_banco_soles || '-' || codigo_moneda_soles) FROM cierre_caja_deposito WHERE fecha_cierre IN (@d, @e) AND cuenta_banco = '0001'",
                                                   "@d", dia, "@e", dia.AddDays(1)))
    End Sub

    ''' <summary>A promotion (Descuento, or the type tipo, porcentaje %) of the season item temporada at branch 1, in force today and tomorrow, saved as Motor de Promociones saves it.</summary>
    Private Shared Function PromocionDeTemporada(BL As TelviZo.BusinessLogic.MotorPromociones_BL, descripcion As String, temporada As Integer, porcentaje As Decimal, Optional tipo As Integer = 1) As TelviZo.BusinessEntities.MotorPromociones_BE
        Dim BE As New TelviZo.BusinessEntities.MotorPromociones_BE With {.DESCRIPCION = descripcion & Now.Ticks, .IDTIPO_PROMOCION = tipo, .CODIGO_ESTADO = "01",
            .FECHA_INICIO = Today, .FECHA_FIN = Today.AddDays(1), .PORC_DESCUENTO_MINIMO = porcentaje}
        Dim Parametros = BL.TraerParametros(0)
        Dim p = Parametros.NewRow()
        p("IDMOTOR_PARAMETRO") = 1 : p("FLAG_TEMPORADAS") = "S"
        Parametros.Rows.Add(p)
        Dim Temporadas = BL.TraerParametrosCaracteristicas(0, 0)
        Temporadas.Rows.Add(0, 1, temporada)
        Dim Sucursales = BL.TraerSucursales(0)
        Sucursales.Rows.Add(0, 1, 1)
        Assert.True(BL.Nuevo(BE, Parametros, Temporadas, Sucursales, BL.TraerCategoriasLineas(0), BL.TraerDNI(0), BL.TraerConvenios(0), BL.TraerMarcas(0),
                             BL.TraerProductos(0), BL.TraerProductosListaNegra(0), BL.TraerCombo(0), BL.TraerGrupo(0), BL.TraerCategoriasLineas2(0), BL.TraerProductos2(0), BL.TraerFormaPago(0)))
        Return BE
    End Function

    ''' <summary>The TEMPORADAS item VERANO, the season of the seeded jeans.</summary>
    Private Shared Function Verano() As Integer
        Return CInt(Ejecutar("SELECT i.iditem FROM caracteristica c JOIN caracteristica_item i ON i.idcaracteristica = c.idcaracteristica WHERE c.identificador = 'TEMPORADAS' AND i.item = 'VERANO'"))
    End Function

    ''' <summary>Punto de Venta > Ventas por Vendedor (module 30): while its search loads, its dates are closed to changes; once it ends they are
    ''' open again and the grids show what it found.</summary>
    <Fact>
    Public Sub Ventas_por_vendedor_cierra_las_fechas_mientras_busca()
        Using pantalla As New VentasVendedorRDCDetalle With {.idmodulo = 30}
            pantalla.Show()
            Dim trabajo As System.ComponentModel.BackgroundWorker = Ctl(pantalla, "BackgroundWorker1")
            Dim cerradas = False
            Esperar(Function()
                        cerradas = cerradas OrElse Not Ctl(pantalla, "deFechaInicio").Enabled
                        Return Not trabajo.IsBusy
                    End Function)
            Assert.True(cerradas)
            Assert.True(Ctl(pantalla, "deFechaInicio").Enabled)
            Assert.IsType(Of DataTable)(Ctl(pantalla, "GridVentas4").DataSource)
        End Using
    End Sub

    ''' <summary>Ventas por Vendedor opened from another module (21, Punto de Venta's) lists the sales per seller too, instead of an Error alert and empty grids.</summary>
    <Fact>
    Public Sub Ventas_por_vendedor_de_otro_modulo_tambien_lista()
        Using pantalla As New VentasVendedorRDCDetalle With {.idmodulo = 21}
            pantalla.Show()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Assert.IsType(Of DataTable)(Ctl(pantalla, "GridVentas").DataSource)
        End Using
    End Sub

End Class
