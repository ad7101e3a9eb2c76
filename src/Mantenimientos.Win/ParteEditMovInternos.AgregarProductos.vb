' Adds products picked in a selection dialog to the detail rows in TB for an inventory movement
' form. Producto first refuses to run if any row has an order link or Flag_consignacion is "S". It
' then picks one of three dialogs from agregarVarios and FlagCambioCodigo and passes it warehouse,
' currency and movement settings. After a confirmed dialog, each returned row either raises the
' quantity of a matching row in TB or becomes a new row, with price, cost, stock and account
' fields filled from business-logic lookups. Under LANROVAN it also works out box and bottle stock
' and adds container rows, and in multi-add mode it calls itself to reopen the dialog.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Takes no parameters: it reads form controls and fields, writes into TB and refreshes
    ''' GridView1, so it can be called from any add action on the form.
    ''' </summary>
    Public Sub Producto()

        ' One row with idorden above zero is enough to cancel the whole operation before any
        ' dialog opens.
        For Each Det As DataRow In TB.Rows()
            If Det.Item("idorden") > 0 Then
                AlertControl1.Show(Me, "Denegado", "No puede agregar items a un PE con una OC relacionda, intentelo desde la opción Entrada con OC", "", My.Resources.problema)
                Exit Sub
            End If
        Next

        If BE.Flag_consignacion = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede agregar items a un documento generado desde una Consignación.", "", My.Resources.problema)
            Exit Sub
        End If

        ' c is declared without a type, so it is Object, and every member set or read on it here
        ' is resolved at run time. Each dialog class must expose the members used on it, including
        ' Tag, Filas, cantidad, Partida, frente and maquinaria.
        Dim c
        ' agregarVarios wins: when it is true, FlagCambioCodigo is not consulted.
        If agregarVarios = True Then
            c = New ProductosVarios
            c.agregarVarios = agregarVarios
            c.idalmacen = cbAlmacen.EditValue
            ' Document code "007" turns off the dialog's stock check. IIf evaluates both branches,
            ' which does no harm here because both are constants.
            c.NoValidaStock = IIf(Codigo_Documento = "007", True, False)
            c.flag_cantidad_cero = cbMovimiento.GetColumnValue("flag_cero")
            c.TBdet = TB
        Else
            If FlagCambioCodigo = True Then
                c = New ProductosInventariosCambioCodigo
                c.idalmacen = cbAlmacen.EditValue
                c.tipoCambio = txtTipoCambio.EditValue
                c.flag_cantidad_cero = cbMovimiento.GetColumnValue("flag_cero")
                c.codigo_moneda = cbMoneda.EditValue
            Else
                c = New ProductosInvetarios
                c.NoValidaStock = IIf(Codigo_Documento = "007", True, False)
                c.idalmacen = cbAlmacen.EditValue
                c.TBCategoriasAlmacen = TBCategoriasAlmacen
                ' Codes "007" and "040" open the dialog in entry mode "E". Every other code,
                ' including an empty one, gives "S".
                c.entrada_salida = IIf(Codigo_Documento = "007" Or Codigo_Documento = "040", "E", "S")
                c.flag_cantidad_cero = cbMovimiento.GetColumnValue("flag_cero")
                c.flag_partida_consumo = cbMovimiento.GetColumnValue("flag_partida_consumo")

                ' Under LANROVAN, movement 70 limits the dialog to category "06". Other setups or
                ' movements leave categoria unset.
                If General.CredencialSistema = General.eCredencial.LANROVAN Then
                    If cbMovimiento.EditValue = 70 Then
                        c.categoria = "06"
                    End If
                End If
            End If
        End If
        ' ShowDialog blocks until the user closes the dialog, so the code below reads the final
        ' selection.
        c.ShowDialog()

        ' Costos and costo_unitario are reused across loop passes. Each branch that reads them
        ' assigns them first, so no value leaks from one product to the next.
        Dim Costos As New Hashtable
        Dim costo_unitario As Decimal = 0
        ' Only Tag "1" counts as confirmation. Any other value adds nothing and clears
        ' agregarVarios.
        If c.Tag = "1" Then

            For Each Prod As DataRow In c.Filas()
                Dim ExisteRegistro() As DataRow

                ' A product without a conversion code matches on codigo_producto alone. With one,
                ' both codes must match, so one product under different conversion codes becomes
                ' separate rows.
                If IsDBNull(Prod.Item("codigo_producto_conversion")) OrElse Prod.Item("codigo_producto_conversion") = Nothing Then
                    ExisteRegistro = TB.Select("codigo_producto='" & Prod.Item("codigo_producto") & "'")
                Else
                    ExisteRegistro = TB.Select("codigo_producto='" & Prod.Item("codigo_producto") & "' and codigo_producto_conversion='" & Prod.Item("codigo_producto_conversion") & "'")
                End If

                ' Every matching row is incremented, not only the first. In multi-add mode each
                ' match grows by the dialog's cantidad (5 plus 3 gives 8); otherwise it grows by
                ' exactly 1, whatever quantity the selected row carried.
                If ExisteRegistro.Length > 0 Then
                    For Each Row As DataRow In ExisteRegistro
                        If agregarVarios = True Then
                            Row.Item("cantidad") = Row.Item("cantidad") + c.cantidad
                        Else
                            Row.Item("cantidad") = Row.Item("cantidad") + 1
                        End If
                    Next
                Else
                    Dim drProducto As DataRow
                    drProducto = TB.NewRow()

                    ' secuencia is the row count before the add, plus one, so with 4 rows the new
                    ' one gets 5.
                    drProducto("secuencia") = TB.Rows.Count + 1
                    drProducto("codigo_producto") = Prod.Item("codigo_producto")
                    ' Outside code-change mode the conversion code is stored as an empty string,
                    ' not left null.
                    If FlagCambioCodigo = True Then
                        drProducto("codigo_producto_conversion") = Prod.Item("codigo_producto_conversion")
                    Else
                        drProducto("codigo_producto_conversion") = ""
                    End If

                    drProducto("producto") = Prod.Item("producto")
                    drProducto("codigo_unimed") = Prod.Item("codigo_unimed")

                    If agregarVarios = True Then
                        drProducto("cantidad") = c.cantidad
                    Else
                        drProducto("cantidad") = Prod.Item("cantidad")
                    End If

                    ' Val gives 0 for a blank or non-numeric code, so a price is looked up only
                    ' when busAuxiliar holds a positive number. The lookup takes idlista and
                    ' idprecio from the first row of its Tabla.
                    If Val(busAuxiliar.Codigo) > 0 Then
                        Costos = ListaPrecio_BL.traerPrecioPorProducto(busAuxiliar.Tabla.Rows(0)("idlista"),
                                                   busAuxiliar.Tabla.Rows(0)("idprecio"),
                                                   Prod.Item("codigo_producto"))

                        ' An empty result and a null precio both give a sale price of 0.
                        If Costos.Count > 0 Then
                            drProducto("precio_venta") = IIf(IsDBNull(Costos.Item("precio")) = True, 0, Costos.Item("precio"))
                        Else
                            drProducto("precio_venta") = 0
                        End If
                    Else
                        drProducto("precio_venta") = 0
                    End If

                    drProducto("cantidad_oc") = 0.0
                    drProducto("cantidad_atendida_orden_compra") = 0.0

                    drProducto("cantidad_req") = 0.0
                    drProducto("codigo_barras") = Prod.Item("codigo_barras")
                    drProducto("flag_inafecto") = Prod.Item("flag_inafecto")

                    ' Costs are looked up when requiere_costo is set or an OT value is entered.
                    ' Otherwise the three cost fields start at zero.
                    If requiere_costo = True Or txtOT.EditValue <> Nothing Then
                        costo_unitario = Kardex_BL.buscarCostoPorProductoMoneda(drProducto("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue)

                        Select Case cbMoneda.EditValue
                            Case "01"
                                drProducto("costo_movimiento") = (costo_unitario * drProducto("cantidad"))
                                drProducto("costo_movimientod") = (costo_unitario * drProducto("cantidad")) / txtTipoCambio.EditValue
                                drProducto("precio_unitario") = costo_unitario
                            Case "02"
                                drProducto("costo_movimiento") = (costo_unitario * drProducto("cantidad"))
                                drProducto("costo_movimientod") = (costo_unitario * drProducto("cantidad")) / txtTipoCambio.EditValue
                                drProducto("precio_unitario") = costo_unitario / txtTipoCambio.EditValue
                        End Select

                    Else
                        drProducto("costo_movimiento") = 0.0
                        drProducto("costo_movimientod") = 0.0
                        drProducto("precio_unitario") = 0.0
                    End If

                    ' The cost is looked up again for every new row whatever requiere_costo says.
                    ' For currencies 01 and 02 the block below replaces the three cost fields set
                    ' above.
                    costo_unitario = Kardex_BL.buscarCostoPorProductoMoneda(drProducto("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue)

                    ' For "01" the cost is in the local currency. Example: cost 10, quantity 3 and
                    ' rate 4 give costo_movimiento 30, costo_movimientod 7.5 and precio_unitario
                    ' 10. For "02" the same numbers give 30, 7.5 and 2.5. Both cases need a
                    ' nonzero exchange rate. Any other currency leaves these fields as set above.
                    Select Case cbMoneda.EditValue
                        Case "01"
                            drProducto("costo_movimiento") = (costo_unitario * drProducto("cantidad"))
                            drProducto("costo_movimientod") = ((costo_unitario * drProducto("cantidad")) / txtTipoCambio.EditValue)
                            drProducto("precio_unitario") = costo_unitario
                        Case "02"
                            drProducto("costo_movimiento") = (costo_unitario * drProducto("cantidad"))
                            drProducto("costo_movimientod") = (costo_unitario * drProducto("cantidad")) / txtTipoCambio.EditValue
                            drProducto("precio_unitario") = costo_unitario / txtTipoCambio.EditValue
                    End Select

                    ' New rows carry no order or requirement link, so the order check at the top
                    ' of the method keeps passing for them.
                    drProducto("idorden") = 0
                    drProducto("idrequerimiento") = 0

                    ' The partida column is filled only for setups other than LANROVAN.
                    If General.CredencialSistema <> General.eCredencial.LANROVAN Then
                        ' Partida comes from the dialog, and a database null becomes an empty
                        ' string.
                        drProducto("partida") = IIf(IsDBNull(c.Partida) = True, "", c.Partida)
                    End If

                    drProducto("idmaquinaria") = Prod.Item("idmaquinaria")

                    ' The same frente from the dialog goes on every product added in this pass.
                    drProducto("iditem_frente") = c.frente

                    If agregarVarios = True Then
                        drProducto("codigo_compra") = ""
                    Else
                        drProducto("codigo_compra") = Prod.Item("codigo_compra")
                    End If

                    ' In multi-add mode stock is read from the kardex for the chosen warehouse,
                    ' and Val turns a non-numeric warehouse value into 0. Single mode keeps the
                    ' stock the dialog already returned.
                    If agregarVarios = True Then
                        drProducto("stock_fecha") = Kardex_BL.buscarStock(drProducto("codigo_producto"), Val(cbAlmacen.EditValue))
                    Else
                        drProducto("stock_fecha") = Prod.Item("stock_fecha")
                    End If

                    drProducto("cuenta_consumo") = Prod.Item("cuenta_consumo")
                    drProducto("cuenta_costo") = Prod.Item("cuenta_costo")

                    ' LANROVAN rows start with zero bottles and boxes and keep the container codes
                    ' that the container rows below search on.
                    If General.CredencialSistema = General.eCredencial.LANROVAN Then
                        drProducto("botellas") = 0
                        drProducto("cajas") = 0
                        drProducto("codigo_botella") = Prod.Item("codigo_botella")
                        drProducto("codigo_caja") = Prod.Item("codigo_caja")

                        ' Unit "04" treats the whole stock as boxes. Any other unit derives boxes
                        ' and loose bottles from the unit's non-default presentations.
                        If Prod.Item("codigo_unimed") <> "04" Then
                            TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(Prod.Item("codigo_unimed"))

                            ' With no presentations, stock_cajas and stock_botellas stay unset.
                            If TBPresentaciones.Rows.Count > 0 Then
                                Dim cajas As Decimal = 0
                                Dim botellas As Decimal = 0

                                ' Each non-default presentation adds stock divided by its factor
                                ' to cajas and sets botellas to the remainder. Example: stock 30
                                ' and one presentation with factor 12 give cajas 2.5 and botellas
                                ' 6, and Fix then stores 2 boxes.
                                For Each art As DataRow In TBPresentaciones.Rows
                                    If art.Item("flag_predeterminado") <> "S" Then
                                        cajas = cajas + (Prod.Item("stock_fecha") / art.Item("factor_alm_multiplica_por"))
                                        botellas = Prod.Item("stock_fecha") Mod art.Item("factor_alm_multiplica_por")
                                    End If
                                Next

                                drProducto("stock_cajas") = Fix(cajas)
                                drProducto("stock_botellas") = botellas
                            End If
                        Else
                            drProducto("stock_cajas") = Prod.Item("stock_fecha")
                            drProducto("stock_botellas") = 0
                        End If
                    End If

                    ' The product row is added before its container rows, so the containers get
                    ' later sequence numbers.
                    TB.Rows.Add(drProducto)
                    If agregarVarios = False Then
                        If General.CredencialSistema = General.eCredencial.LANROVAN Then
                            ' Container rows are added only in single-add mode under LANROVAN, and
                            ' only for a returnable product outside the ENVASES category. Pass 1
                            ' handles the bottle and pass 2 the box.
                            If Prod.Item("flag_retornable") = "S" And Prod.Item("categoria") <> "ENVASES" Then
                                For i As Integer = 1 To 2
                                    Dim ExisteRegistroE() As DataRow = TB.Select("codigo_producto='" & IIf(i = 1, Prod.Item("codigo_botella"), Prod.Item("codigo_caja")) & "'")

                                    ' A container already in TB is left untouched, so two products
                                    ' sharing a bottle code produce a single bottle row with
                                    ' quantity 0.
                                    If ExisteRegistroE.Length = 0 Then
                                        drProducto = TB.NewRow()
                                        drProducto("secuencia") = TB.Rows.Count + 1

                                        ' The existence check above searched on codigo_botella or
                                        ' codigo_caja. The row's data instead comes from
                                        ' buscarCodigoEnvase, called with the product's own code
                                        ' and "B" for the bottle or "C" for the box.
                                        Dim beEnvase As New Producto_BE
                                        If i = 1 Then
                                            beEnvase = Producto_BL.buscarCodigoEnvase(Prod.Item("codigo_producto"), "B")
                                        Else
                                            beEnvase = Producto_BL.buscarCodigoEnvase(Prod.Item("codigo_producto"), "C")
                                        End If

                                        drProducto("codigo_producto") = beEnvase.Codigo_Producto
                                        drProducto("producto") = beEnvase.Producto
                                        drProducto("codigo_unimed") = beEnvase.Codigo_UniMed
                                        drProducto("cantidad") = 0
                                        drProducto("cantidad_oc") = 0.0
                                        drProducto("cantidad_atendida_orden_compra") = 0.0
                                        drProducto("cantidad_req") = 0.0
                                        drProducto("cantidad_atendida_requerimiento") = 0.0
                                        drProducto("precio_unitario") = 0.0
                                        drProducto("costo_movimiento") = 0.0
                                        drProducto("idorden") = 0
                                        drProducto("idrequerimiento") = 0
                                        If General.CredencialSistema <> General.eCredencial.LANROVAN Then
                                            drProducto("partida") = c.Partida
                                        End If
                                        ' Container rows take idmaquinaria from the dialog, while
                                        ' product rows take it from the selected row.
                                        drProducto("idmaquinaria") = c.maquinaria
                                        drProducto("codigo_compra") = ""
                                        ' Container stock comes from Almacen_BL for the chosen
                                        ' warehouse, not from the kardex lookup used for products.
                                        drProducto("stock_fecha") = Almacen_BL.ConsultarStockPorAlmacenPorCodigo(cbAlmacen.EditValue, beEnvase.Codigo_Producto)
                                        drProducto("botellas") = 0
                                        drProducto("cajas") = 0
                                        TB.Rows.Add(drProducto)
                                    End If
                                Next
                            End If
                        End If
                    End If

                End If

            Next
            ' The grid is refreshed once after the whole batch, and its columns are then fitted to
            ' the new content.
            GridView1.RefreshData()
            GridView1.BestFitColumns()
            TB.Select()
        Else
            agregarVarios = False
        End If
        ' In multi-add mode the method calls itself, which reruns the order and consignment checks
        ' and opens a fresh dialog. This repeats until a dialog closes without Tag "1" and
        ' agregarVarios is cleared.
        If agregarVarios = True Then Producto()
    End Sub
End Class
