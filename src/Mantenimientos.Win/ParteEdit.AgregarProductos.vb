' Adds the products picked in a selection dialog to the detail table TB of the document being
' edited. The method refuses if any existing line has idorden above zero or if the document comes
' from a consignment. Otherwise it picks one of three dialog classes from agregarVarios and
' FlagCambioCodigo, and configures it from the form's warehouse, currency, movement and document
' code. After a confirmed dialog, each returned product either raises the quantity of matching
' lines or becomes a new row with price, cost, stock and, under Planillas, crate, bottle and
' container data. While agregarVarios stays True, the dialog is reopened.
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' One dialog round. Reads form state (TB, BE, agregarVarios, FlagCambioCodigo,
    ''' Codigo_Documento, requiere_costo) that is set elsewhere in the class.
    ''' </summary>
    Sub Producto()
        ' Every existing row is checked before any dialog opens. A single row linked to an order
        ' blocks the whole addition.
        For Each dr As DataRow In TB.Rows
            If dr("idorden") > 0 Then
                AlertControl1.Show(Me, "Denegado", "No puede agregar items a un PE con una OC relacionda, intentelo desde la opción Entrada con OC", "", My.Resources.problema)
                Exit Sub
            End If
        Next

        ' Runs only after the order check passes, so when both conditions apply only the order
        ' message is shown.
        If BE.Flag_consignacion = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede agregar items a un documento generado desde una Consignación.", "", My.Resources.problema)
            Exit Sub
        End If

        ' Declared without a type, so the three dialog classes below are used through late
        ' binding. Every property set or read later must exist on whichever class was created, or
        ' the call fails at run time.
        Dim ProductosInventarios
        If agregarVarios = True Then
            ' Several-products mode. A single quantity from the dialog is applied to every product
            ' picked.
            ProductosInventarios = New ProductosVarios

            ProductosInventarios.agregarVarios = agregarVarios
            ProductosInventarios.idalmacen = Me.cbAlmacen.EditValue

            '''valorFlagNoValidaStock''' Parche sacar sin stock
            ProductosInventarios.NoValidaStock = IIf(Codigo_Documento = "007", True, False)
            '''valorFlagNoValidaStock''' Parche sacar sin stock

            ProductosInventarios.flag_cantidad_cero = Me.cbMovimiento.GetColumnValue("flag_cero")
            ' This dialog receives the detail table itself, not a copy of its rows.
            ProductosInventarios.TBdet = Me.TB
        ElseIf FlagCambioCodigo = True Then
            ' Code-change mode passes the exchange rate and currency. It sets no stock or
            ' direction flags from the document code.
            ProductosInventarios = New ProductosInventariosCambioCodigo
            ProductosInventarios.idalmacen = Me.cbAlmacen.EditValue
            ProductosInventarios.tipoCambio = txtTipoCambio.EditValue
            ProductosInventarios.flag_cantidad_cero = Me.cbMovimiento.GetColumnValue("flag_cero")
            ProductosInventarios.codigo_moneda = Me.cbMoneda.EditValue
        Else
            ' The default dialog also receives a movement direction: "E" only for document codes
            ' "007" and "040", and "S" for any other code.
            ProductosInventarios = New ProductosInvetarios

            '''valorFlagNoValidaStock''' Parche sacar sin stock
            ProductosInventarios.NoValidaStock = IIf(Codigo_Documento = "007", True, False)
            '''valorFlagNoValidaStock''' Parche sacar sin stock

            ProductosInventarios.idalmacen = Me.cbAlmacen.EditValue
            ProductosInventarios.TBCategoriasAlmacen = TBCategoriasAlmacen

            '''valorFlagENtradaSalida''' Parche sacar sin stock
            ProductosInventarios.entrada_salida = IIf(Codigo_Documento = "007" Or Codigo_Documento = "040", "E", "S")
            '''valorFlagENtradaSalida''' Parche sacar sin stock

            ProductosInventarios.flag_cantidad_cero = Me.cbMovimiento.GetColumnValue("flag_cero")
            ' Both flags come from the selected movement's columns, so they follow whatever
            ' movement is chosen in cbMovimiento.
            ProductosInventarios.flag_partida_consumo = Me.cbMovimiento.GetColumnValue("flag_partida_consumo")

            ' Under the Planillas credential, movement 70 limits the dialog to category "06".
            ' Other movements leave the category unset.
            If General.CredencialSistema = General.eCredencial.Planillas Then
                If Me.cbMovimiento.EditValue = 70 Then
                    ProductosInventarios.categoria = "06"
                End If
            End If
        End If

        ' Modal. The code below treats Tag "1" as confirmation and reads Filas, cantidad, Partida,
        ' frente and maquinaria from the dialog after it closes.
        ProductosInventarios.ShowDialog()

        ' Replaced by each price lookup. It stays empty when no auxiliary is selected.
        Dim TBP As New Hashtable
        Dim costo As Decimal = 0
        If ProductosInventarios.Tag = "1" Then
            Dim drs As DataRow()
            For Each dr As DataRow In ProductosInventarios.Filas
                ' Without a conversion code, the match is on codigo_producto alone, so any row
                ' with that product code matches. With one, both codes must match; for example,
                ' product A1 with conversion B2 matches only rows holding A1 and B2.
                If IsDBNull(dr("codigo_producto_conversion")) OrElse dr("codigo_producto_conversion") = Nothing Then
                    drs = TB.Select("codigo_producto='" & dr("codigo_producto") & "'")
                Else
                    drs = TB.Select("codigo_producto='" & dr("codigo_producto") & "' and codigo_producto_conversion='" & dr("codigo_producto_conversion") & "'")
                End If
                If drs.Length > 0 Then
                    ' Every matching row is raised. In several-products mode the increment is the
                    ' dialog quantity (3 plus 5 gives 8); otherwise it is always 1, whatever the
                    ' picked row's cantidad.
                    For Each dr1 As DataRow In drs
                        If agregarVarios = True Then
                            dr1("cantidad") = dr1("cantidad") + ProductosInventarios.cantidad
                        Else
                            dr1("cantidad") = dr1("cantidad") + 1
                        End If
                    Next
                Else
                    Dim newrow As DataRow = TB.NewRow
                    ' Sequence is the row count plus one, so with 4 rows the new row gets 5.
                    newrow("secuencia") = TB.Rows.Count + 1
                    newrow("codigo_producto") = dr("codigo_producto")
                    If FlagCambioCodigo = True Then
                        newrow("codigo_producto_conversion") = dr("codigo_producto_conversion")
                    Else
                        ' Outside code-change mode the conversion code is stored as an empty
                        ' string.
                        newrow("codigo_producto_conversion") = ""
                    End If

                    newrow("producto") = dr("producto")
                    newrow("codigo_unimed") = dr("codigo_unimed")
                    If agregarVarios = True Then
                        newrow("cantidad") = ProductosInventarios.cantidad
                    Else
                        newrow("cantidad") = dr("cantidad")
                    End If
                    ' A price is looked up only when the auxiliary code is numeric and above zero.
                    ' The list and price ids come from the first row of busAuxiliar.Tabla, and a
                    ' missing or null price becomes 0.
                    If Val(busAuxiliar.Codigo) > 0 Then
                        TBP = ListaPrecio_BL.traerPrecioPorProducto(busAuxiliar.Tabla.Rows(0).Item("idlista"), busAuxiliar.Tabla.Rows(0).Item("idprecio"), dr("codigo_producto"))

                        If TBP.Count > 0 Then
                            newrow("precio_venta") = IIf(IsDBNull(TBP("precio")), 0, TBP("precio"))
                        Else
                            newrow("precio_venta") = 0
                        End If

                    Else
                        newrow("precio_venta") = 0
                    End If

                    newrow("cantidad_oc") = 0.0
                    newrow("cantidad_atendida_orden_compra") = 0.0
                    newrow("cantidad_req") = 0.0
                    newrow("codigo_barras") = dr("codigo_barras")
                    newrow("flag_inafecto") = dr("flag_inafecto")

                    ' The first costing runs only when a cost is required or a work order is
                    ' filled in. Otherwise the three cost fields start at zero.
                    If requiere_costo = True Or txtOT.EditValue <> Nothing Then
                        costo = Kardex_BL.buscarCostoPorProductoMoneda(newrow("codigo_producto"), Me.cbAlmacen.EditValue, Me.cbMoneda.EditValue)

                        ' Example with costo 10, cantidad 3 and exchange rate 4. Currency "01"
                        ' gives costo_movimiento 30, costo_movimientod 7.5 and precio_unitario 10.
                        ' Currency "02" gives 30, 7.5 and 2.5. Any other currency code leaves
                        ' these fields unset.
                        Select Case Me.cbMoneda.EditValue
                            Case "01"
                                newrow("costo_movimiento") = costo * newrow("cantidad")
                                newrow("costo_movimientod") = (costo * newrow("cantidad")) / Me.txtTipoCambio.EditValue
                                newrow("precio_unitario") = costo
                            Case "02"
                                newrow("costo_movimiento") = costo * newrow("cantidad")
                                newrow("costo_movimientod") = (costo * newrow("cantidad")) / Me.txtTipoCambio.EditValue
                                newrow("precio_unitario") = costo / Me.txtTipoCambio.EditValue
                        End Select
                    Else
                        newrow("costo_movimiento") = 0.0
                        newrow("costo_movimientod") = 0.0
                        newrow("precio_unitario") = 0.0
                    End If

                    ' Every line is then valued at the warehouse's average cost, as Mov. Internos
                    ' values its lines, so an exit or transfer carries its cost.
                    costo = Kardex_BL.buscarCostoPorProductoMoneda(newrow("codigo_producto"), Me.cbAlmacen.EditValue, Me.cbMoneda.EditValue)

                    ' For currencies "01" and "02" this overwrites whatever was set above. For any
                    ' other currency the earlier values or zeros remain.
                    Select Case Me.cbMoneda.EditValue
                        Case "01"
                            newrow("costo_movimiento") = costo * newrow("cantidad")
                            newrow("costo_movimientod") = (costo * newrow("cantidad")) / Me.txtTipoCambio.EditValue
                            newrow("precio_unitario") = costo
                        Case "02"
                            newrow("costo_movimiento") = costo * newrow("cantidad")
                            newrow("costo_movimientod") = (costo * newrow("cantidad")) / Me.txtTipoCambio.EditValue
                            newrow("precio_unitario") = costo / Me.txtTipoCambio.EditValue
                    End Select

                    ' New rows carry no order or requirement, which keeps the opening order check
                    ' passing on later rounds.
                    newrow("idorden") = 0
                    newrow("idrequerimiento") = 0
                    ' Outside Planillas the dialog's partida is copied, with a null stored as an
                    ' empty string.
                    If General.CredencialSistema <> General.eCredencial.Planillas Then
                        newrow("partida") = IIf(IsDBNull(ProductosInventarios.Partida), "", ProductosInventarios.Partida)
                    End If
                    newrow("idmaquinaria") = dr("idmaquinaria")
                    newrow("iditem_frente") = ProductosInventarios.frente
                    If agregarVarios = True Then
                        newrow("codigo_compra") = ""
                    Else
                        newrow("codigo_compra") = dr("codigo_compra")
                    End If
                    ' Several-products mode reads fresh stock for the warehouse from the kardex.
                    ' Otherwise the stock shown in the dialog row is copied.
                    If agregarVarios = True Then
                        newrow("stock_fecha") = Kardex_BL.buscarStock(newrow("codigo_producto"), Val(Me.cbAlmacen.EditValue))
                    Else
                        newrow("stock_fecha") = dr("stock_fecha")
                    End If
                    newrow("cuenta_consumo") = dr("cuenta_consumo")
                    newrow("cuenta_costo") = dr("cuenta_costo")
                    newrow("flag_no_kardex") = dr("flag_no_kardex")
                    If General.CredencialSistema = General.eCredencial.Planillas Then
                        newrow("botellas") = 0
                        newrow("cajas") = 0
                        newrow("codigo_botella") = dr("codigo_botella")
                        newrow("codigo_caja") = dr("codigo_caja")
                        ' Unit "04" puts the whole stock in crates. Other units split it by each
                        ' non-default presentation: stock 50 with factor 12 gives Fix(4.17) = 4
                        ' crates and 50 Mod 12 = 2 bottles. With several such presentations the
                        ' crates add up, but the bottles keep only the last remainder. With no
                        ' presentations, neither field is set.
                        If dr("codigo_unimed") <> "04" Then
                            TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))
                            Dim stock As Decimal = 0
                            Dim st_botellas As Decimal = 0
                            If TBPresentaciones.Rows.Count > 0 Then
                                For Each drp As DataRow In TBPresentaciones.Rows
                                    If drp("flag_predeterminado") <> "S" Then
                                        stock = stock + (dr("stock_fecha") / drp("factor_alm_multiplica_por"))
                                        st_botellas = dr("stock_fecha") Mod drp("factor_alm_multiplica_por")
                                    End If
                                Next
                                newrow("stock_cajas") = Fix(stock)
                                newrow("stock_botellas") = st_botellas
                            End If
                        Else
                            newrow("stock_cajas") = dr("stock_fecha")
                            newrow("stock_botellas") = 0
                        End If
                    End If
                    ' The product row is added before its containers, so the containers take the
                    ' next sequence numbers.
                    TB.Rows.Add(newrow)

                    If agregarVarios = False Then
                        If General.CredencialSistema = General.eCredencial.Planillas Then
                            ' Only for single picks under Planillas. A returnable product outside
                            ' category ENVASES gets a bottle line ("B", i = 1) and a crate line
                            ' ("C", i = 2), each added only when no row with that code exists yet.
                            If dr("flag_retornable") = "S" And dr("categoria") <> "ENVASES" Then
                                For i As Integer = 1 To 2
                                    Dim drE As DataRow() = TB.Select("codigo_producto='" & IIf(i = 1, dr("codigo_botella"), dr("codigo_caja")) & "'")
                                    If drE.Length = 0 Then
                                        newrow = TB.NewRow
                                        newrow("secuencia") = TB.Rows.Count + 1
                                        Dim bl As New Producto_BE
                                        If i = 1 Then
                                            bl = Producto_BL.buscarCodigoEnvase(dr("codigo_producto"), "B")
                                        Else
                                            bl = Producto_BL.buscarCodigoEnvase(dr("codigo_producto"), "C")
                                        End If
                                        ' Code, name and unit come from the container lookup,
                                        ' while the existence check above used the picked row's
                                        ' codigo_botella or codigo_caja.
                                        newrow("codigo_producto") = bl.Codigo_Producto
                                        newrow("producto") = bl.Producto
                                        newrow("codigo_unimed") = bl.Codigo_UniMed
                                        ' Container lines start at zero quantity and zero cost.
                                        ' The user enters their quantity later.
                                        newrow("cantidad") = 0
                                        newrow("cantidad_oc") = 0.0
                                        newrow("cantidad_atendida_orden_compra") = 0.0
                                        newrow("cantidad_req") = 0.0
                                        newrow("cantidad_atendida_requerimiento") = 0.0
                                        newrow("precio_unitario") = 0.0
                                        newrow("costo_movimiento") = 0.0
                                        newrow("idorden") = 0
                                        newrow("idrequerimiento") = 0
                                        If General.CredencialSistema <> General.eCredencial.Planillas Then
                                            newrow("partida") = ProductosInventarios.Partida
                                        End If
                                        newrow("idmaquinaria") = ProductosInventarios.maquinaria
                                        newrow("codigo_compra") = ""
                                        ' Container stock comes from the warehouse stock query,
                                        ' not the kardex.
                                        newrow("stock_fecha") = Almacen_BL.ConsultarStockPorAlmacenPorCodigo(Me.cbAlmacen.EditValue, bl.Codigo_Producto)
                                        newrow("botellas") = 0
                                        newrow("cajas") = 0
                                        TB.Rows.Add(newrow)
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If

            Next
            ' Grid refresh and column fitting run once, after all rows of the round have been
            ' added.
            Me.GridView1.RefreshData()
            Me.GridView1.BestFitColumns()

            TB.Select()
        Else
            ' Cancelling, or any Tag other than "1", clears the flag, so the repeat below stops
            ' and the next call starts in single-pick mode.
            agregarVarios = False
        End If


        ' The method calls itself, so each round runs the consignment and order checks again and
        ' opens a new dialog. Each confirmed round adds a nested call until one is cancelled.
        If agregarVarios = True Then
            Producto()
        End If
    End Sub

End Class
