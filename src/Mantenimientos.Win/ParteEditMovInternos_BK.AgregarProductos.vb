' Adds products to the movement detail table TB through a modal product selector. Producto first
' refuses when any TB row already carries an order id or the document came from a consignment,
' then builds one of three selector forms from agregarVarios and FlagCambioCodigo, shows it, and
' reads Tag, Filas and other properties back from it. Each picked row either raises the quantity
' of matching TB lines or becomes a new line with a cost from Kardex_BL. Under the Finanzas
' credential, a new line also gets a box/bottle stock split and up to two companion container
' lines. In multi-add mode the method calls itself after each accepted pick, so the selector
' reopens until it is cancelled.
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Atributos"
#End Region

    ''' <summary>
    ''' Relies on form state set elsewhere: TB, BE, agregarVarios, FlagCambioCodigo,
    ''' Codigo_Documento, requiere_costo, TBCategoriasAlmacen and the warehouse, currency, movement
    ''' and exchange-rate editors must already hold values.
    ''' </summary>
    Public Sub Producto()
        ' Both are declared once per call, not per product: EntCajas is reset before each sum, but
        ' ResBtll is not reset and can keep the remainder from an earlier product.
        Dim EntCajas As Decimal = 0
        Dim ResBtll As Decimal = 0

        ' The method stops at the first row with idorden above zero; an empty TB passes this
        ' check.
        For Each fila As DataRow In TB.Rows
            If fila.Item("idorden") > 0 Then
                AlertControl1.Show(Me, "Denegado", "No puede agregar items a un PE con una OC relacionda, intentelo desde la opción Entrada con OC",
                                   "", My.Resources.problema)
                Exit Sub
            End If
        Next

        ' A consignment document gets only the alert, so the selector never opens and the
        ' multi-add loop does not restart.
        If BE.Flag_consignacion = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede agregar items a un documento generado desde una Consignación.",
                               "", My.Resources.problema)
        Else
            ' The variable is typed Object so the three different selector forms can be set up and
            ' read through late binding. A property missing on the chosen form fails only at run
            ' time.
            Dim selectorProductos As Object
            If agregarVarios Then
                selectorProductos = New ProductosVarios
                selectorProductos.agregarVarios = agregarVarios
                selectorProductos.idalmacen = cbAlmacen.EditValue
                ' Stock validation is switched off only for document code "007".
                selectorProductos.NoValidaStock = IIf(Codigo_Documento = "007", True, False)
                selectorProductos.flag_cantidad_cero = cbMovimiento.GetColumnValue("flag_cero")
                ' The multi-add selector receives the same TB reference the grid uses.
                selectorProductos.TBdet = TB
            Else
                If (FlagCambioCodigo) Then
                    selectorProductos = New ProductosInventariosCambioCodigo
                    selectorProductos.idalmacen = cbAlmacen.EditValue
                    selectorProductos.tipoCambio = txtTipoCambio.EditValue
                    selectorProductos.flag_cantidad_cero = cbMovimiento.GetColumnValue("flag_cero")
                    selectorProductos.codigo_moneda = cbMoneda.EditValue
                Else
                    selectorProductos = New ProductosInvetarios
                    selectorProductos.NoValidaStock = IIf(Codigo_Documento = "007", True, False)
                    selectorProductos.idalmacen = cbAlmacen.EditValue
                    selectorProductos.TBCategoriasAlmacen = TBCategoriasAlmacen
                    ' Codes "007" and "040" give "E" and every other document code gives "S".
                    selectorProductos.entrada_salida = IIf(Codigo_Documento = "007" Or Codigo_Documento = "040", "E", "S")
                    selectorProductos.flag_cantidad_cero = cbMovimiento.GetColumnValue("flag_cero")
                    selectorProductos.flag_partida_consumo = cbMovimiento.GetColumnValue("flag_partida_consumo")

                    'Planificación
                    If General.CredencialSistema = General.eCredencial.Telvizo_Finanzas Then
                        ' The category "06" preset applies only under the Finanzas credential and
                        ' only when the movement value is 70.
                        If cbMovimiento.EditValue = 70 Then
                            selectorProductos.categoria = "06"
                        End If
                    End If
                End If

            End If

            ' ShowDialog blocks until the selector closes. Tag "1" marks an accepted pick, and any
            ' other Tag goes to the Else branch that ends multi-add mode.
            selectorProductos.ShowDialog()
            Dim htTabla As New Hashtable
            Dim costo_promedio As Decimal = 0
            If selectorProductos.Tag = "1" Then
                For Each Row As DataRow In selectorProductos.Filas
                    Dim Filas() As DataRow
                    ' The match key is the product code alone when the picked row has no
                    ' conversion code, and the code plus conversion code otherwise.
                    If IsDBNull(Row.Item("codigo_producto_conversion")) OrElse Row.Item("codigo_producto_conversion") = Nothing Then
                        Filas = TB.Select("codigo_producto='" & Row.Item("codigo_producto") & "'")
                    Else
                        Filas = TB.Select("codigo_producto='" & Row.Item("codigo_producto") & "' and codigo_producto_conversion='" & Row.Item("codigo_producto_conversion") & "'")
                    End If

                    ' A product already in TB is not added twice. Its existing lines get more
                    ' quantity: selectorProductos.cantidad in multi-add mode, otherwise 1 whatever quantity was
                    ' picked. Their costs are not recalculated.
                    If Filas.Length > 0 Then
                        For Each NewRow As DataRow In Filas
                            If agregarVarios Then
                                NewRow.Item("cantidad") = NewRow.Item("cantidad") + selectorProductos.cantidad
                            Else
                                NewRow.Item("cantidad") = NewRow.Item("cantidad") + 1
                            End If

                        Next
                    Else
                        Dim NewRow As DataRow = TB.NewRow()
                        NewRow.Item("secuencia") = TB.Rows.Count + 1
                        NewRow.Item("codigo_producto") = Row.Item("codigo_producto")
                        If (FlagCambioCodigo) Then
                            NewRow.Item("codigo_producto_conversion") = Row.Item("codigo_producto_conversion")
                        Else
                            NewRow.Item("codigo_producto_conversion") = ""
                        End If

                        NewRow.Item("producto") = Row.Item("producto")
                        NewRow.Item("codigo_unimed") = Row.Item("codigo_unimed")

                        If agregarVarios Then
                            ' In multi-add mode every picked row takes the selector's single
                            ' cantidad value. Other modes take each row's own quantity.
                            NewRow.Item("cantidad") = selectorProductos.cantidad
                        Else
                            NewRow.Item("cantidad") = Row.Item("cantidad")
                        End If

                        NewRow.Item("precio_venta") = 0
                        NewRow.Item("cantidad_oc") = 0.0
                        NewRow.Item("cantidad_atendida_orden_compra") = 0.0
                        NewRow.Item("cantidad_req") = 0.0
                        NewRow.Item("codigo_barras") = Row.Item("codigo_barras")
                        NewRow.Item("flag_inafecto") = Row.Item("flag_inafecto")

                        ' Values written here are overwritten by the unconditional lookup below
                        ' when the currency is "01" or "02". Only for other currency codes do
                        ' these results remain.
                        If requiere_costo Then
                            'costo promedio
                            costo_promedio = Kardex_BL.buscarCostoPorProductoMoneda(NewRow.Item("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue)

                            Select Case cbMoneda.EditValue
                                Case "01"
                                    NewRow.Item("costo_movimiento") = costo_promedio * NewRow.Item("cantidad")
                                    NewRow.Item("costo_movimientod") = (costo_promedio * NewRow.Item("cantidad")) / txtTipoCambio.EditValue
                                    NewRow.Item("precio_unitario") = costo_promedio

                                Case "02"
                                    NewRow.Item("costo_movimiento") = costo_promedio * NewRow.Item("cantidad")
                                    NewRow.Item("costo_movimientod") = (costo_promedio * NewRow.Item("cantidad")) / txtTipoCambio.EditValue
                                    NewRow.Item("precio_unitario") = costo_promedio / txtTipoCambio.EditValue
                            End Select
                        Else
                            NewRow.Item("costo_movimiento") = 0.0
                            NewRow.Item("costo_movimientod") = 0.0
                            NewRow.Item("precio_unitario") = 0.0
                        End If

                        'costo promedio
                        costo_promedio = Kardex_BL.buscarCostoPorProductoMoneda(NewRow.Item("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue)

                        ' With cost 10, quantity 3 and exchange rate 3.5: "01" gives 30 local, 30
                        ' / 3.5 ≈ 8.57 foreign and unit price 10. "02" gives 30 local, 8.57
                        ' foreign and unit price ≈ 2.857. Any other currency code keeps the
                        ' earlier values. The exchange rate must be non-zero.
                        Select Case cbMoneda.EditValue
                            Case "01"
                                NewRow.Item("costo_movimiento") = costo_promedio * NewRow.Item("cantidad")
                                NewRow.Item("costo_movimientod") = (costo_promedio * NewRow.Item("cantidad")) / txtTipoCambio.EditValue
                                NewRow.Item("precio_unitario") = costo_promedio

                            Case "02"
                                NewRow.Item("costo_movimiento") = costo_promedio * NewRow.Item("cantidad")
                                NewRow.Item("costo_movimientod") = (costo_promedio * NewRow.Item("cantidad")) / txtTipoCambio.EditValue
                                NewRow.Item("precio_unitario") = costo_promedio / txtTipoCambio.EditValue
                        End Select

                        NewRow.Item("idorden") = 0
                        NewRow.Item("idrequerimiento") = 0

                        If General.CredencialSistema <> General.eCredencial.Telvizo_Finanzas Then
                            ' Partida is filled only outside the Finanzas credential, and a DBNull
                            ' partida is stored as an empty string.
                            NewRow.Item("partida") = IIf(IsDBNull(selectorProductos.Partida), "", selectorProductos.Partida)
                        End If

                        NewRow.Item("idmaquinaria") = Row.Item("idmaquinaria")
                        ' Frente comes from the selector for the whole pick, not from the picked
                        ' row.
                        NewRow.Item("iditem_frente") = selectorProductos.frente

                        If agregarVarios Then
                            NewRow.Item("codigo_compra") = ""
                        Else
                            NewRow.Item("codigo_compra") = Row.Item("codigo_compra")
                        End If

                        If agregarVarios Then
                            ' Multi-add reads live stock from Kardex_BL using the numeric value of
                            ' the warehouse. Single mode trusts the stock_fecha the selector
                            ' supplied.
                            NewRow.Item("stock_fecha") = Kardex_BL.buscarStock(NewRow.Item("codigo_producto"), Val(cbAlmacen.EditValue))
                        Else
                            NewRow.Item("stock_fecha") = Row.Item("stock_fecha")
                        End If

                        NewRow.Item("cuenta_consumo") = Row.Item("cuenta_consumo")
                        NewRow.Item("cuenta_costo") = Row.Item("cuenta_costo")

                        If General.CredencialSistema = General.eCredencial.Telvizo_Finanzas Then
                            NewRow.Item("botellas") = 0
                            NewRow.Item("cajas") = 0
                            NewRow.Item("codigo_botella") = Row.Item("codigo_botella")
                            NewRow.Item("codigo_caja") = Row.Item("codigo_caja")

                            ' The split below uses the picked row's stock_fecha, not the value
                            ' just stored on the new line.
                            If Row.Item("codigo_unimed") <> "04" Then 'si es distinto de botella (preguntaremos por el factor por el cual dividir si es alguno)
                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(Row.Item("codigo_unimed"))

                                ' If the unit has no presentations, stock_cajas and stock_botellas
                                ' stay unset. Example: stock 50 and one non-default presentation
                                ' with factor 12 give 50 / 12 ≈ 4.17, truncated by Fix to 4 boxes,
                                ' and 50 Mod 12 = 2 bottles.
                                If TBPresentaciones.Rows.Count > 0 Then 'si tiene factor 
                                    EntCajas = 0
                                    For Each z As DataRow In TBPresentaciones.Rows
                                        ' With several non-default presentations, the box counts
                                        ' add up across them while the bottle count keeps only the
                                        ' last remainder.
                                        If z.Item("flag_predeterminado") <> "S" Then
                                            EntCajas += (Row.Item("stock_fecha") / z.Item("factor_alm_multiplica_por"))
                                            ResBtll = Row.Item("stock_fecha") Mod z.Item("factor_alm_multiplica_por")
                                        End If
                                    Next
                                    NewRow.Item("stock_cajas") = Fix(EntCajas)
                                    NewRow.Item("stock_botellas") = ResBtll
                                End If
                            Else
                                ' For unit code "04" the whole stock is shown as boxes and none as
                                ' bottles.
                                NewRow.Item("stock_cajas") = Row.Item("stock_fecha")
                                NewRow.Item("stock_botellas") = 0
                            End If
                        End If

                        ' The product line is added before any container lines, so their sequence
                        ' numbers follow it.
                        TB.Rows.Add(NewRow)

                        If Not agregarVarios Then
                            If General.CredencialSistema = General.eCredencial.Telvizo_Finanzas Then
                                ' Only in single mode, under the Finanzas credential, for a
                                ' returnable product outside the ENVASES category. The first pass
                                ' handles the bottle code and the second the box code.
                                If Row.Item("flag_retornable") = "S" And Row.Item("categoria") <> "ENVASES" Then
                                    Dim enter As Int32

                                    Dim filasEnv() As DataRow
                                    For enter = 1 To 2

                                        ' The existence check uses the picked row's container
                                        ' codes, while the added line takes its code from
                                        ' Producto_BL.buscarCodigoEnvase with "B" or "C".
                                        filasEnv = TB.Select("codigo_producto='" & IIf(enter = 1, Row.Item("codigo_botella"), Row.Item("codigo_caja")) & "'")

                                        ' A container already in TB is left untouched; its
                                        ' quantity is not increased.
                                        If filasEnv.Length = 0 Then
                                            NewRow = TB.NewRow()
                                            NewRow.Item("secuencia") = TB.Rows.Count + 1
                                            Dim BeEnv As New Producto_BE
                                            If enter = 1 Then
                                                BeEnv = Producto_BL.buscarCodigoEnvase(Row.Item("codigo_producto"), "B")
                                            Else
                                                BeEnv = Producto_BL.buscarCodigoEnvase(Row.Item("codigo_producto"), "C")
                                            End If
                                            NewRow.Item("codigo_producto") = BeEnv.Codigo_Producto
                                            NewRow.Item("producto") = BeEnv.Producto
                                            NewRow.Item("codigo_unimed") = BeEnv.Codigo_UniMed
                                            ' Companion container lines start at quantity zero
                                            ' with zero price and cost, so the user fills them in
                                            ' on the grid.
                                            NewRow.Item("cantidad") = 0
                                            NewRow.Item("cantidad_oc") = 0.0
                                            NewRow.Item("cantidad_atendida_orden_compra") = 0.0
                                            NewRow.Item("cantidad_req") = 0.0
                                            NewRow.Item("cantidad_atendida_requerimiento") = 0.0
                                            NewRow.Item("precio_unitario") = 0.0
                                            NewRow.Item("costo_movimiento") = 0.0
                                            NewRow.Item("idorden") = 0
                                            NewRow.Item("idrequerimiento") = 0
                                            If General.CredencialSistema <> General.eCredencial.Telvizo_Finanzas Then
                                                NewRow.Item("partida") = selectorProductos.Partida
                                            End If

                                            ' Maquinaria comes from the selector for container
                                            ' lines, while product lines take idmaquinaria from
                                            ' the picked row.
                                            NewRow.Item("idmaquinaria") = selectorProductos.maquinaria
                                            NewRow.Item("codigo_compra") = ""
                                            NewRow.Item("stock_fecha") = Almacen_BL.ConsultarStockPorAlmacenPorCodigo(cbAlmacen.EditValue, BeEnv.Codigo_Producto)
                                            NewRow.Item("botellas") = 0
                                            NewRow.Item("cajas") = 0
                                            TB.Rows.Add(NewRow)
                                        End If
                                    Next

                                End If
                            End If
                        End If



                    End If

                Next
                ' The grid is refreshed and columns resized once, after every picked row has been
                ' applied.
                GridView1.RefreshData()
                GridView1.BestFitColumns()
                TB.Select()
            Else

                ' A cancelled or rejected selection ends multi-add mode, which stops the recursion
                ' below.
                agregarVarios = False

            End If

            ' Each accepted multi-add pick reopens the selector through a nested call. Every
            ' nesting stays on the call stack until a later selection is cancelled.
            If agregarVarios Then
                Producto()
            End If
        End If

    End Sub
#Region "Funciones y codigo al iniciar el formulario"
#End Region

#Region "evento botones de productos y combos"

#End Region
#Region "Validando cuenta y cuenta padre"
#End Region
#Region "Validaciones al guardar"
#End Region

#Region "Evento Producto TextBoxEdit"
#End Region

End Class
