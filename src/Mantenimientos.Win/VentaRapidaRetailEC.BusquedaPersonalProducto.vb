' Handles the quick-sale form's customer and product lookups. It applies loyalty-card points and
' card discounts to the sale, and gives staff buyers their configured discount. Each pick from the
' shared search control busGeneral adds a new line to the sale table or bumps the quantity of an
' existing one. After any change to the lines, the code calls Actualizar per product, sorts the
' table by unit price descending, stores it back into TablaAgrupada, reruns PromocionesMxN and
' rebinds GridControl1 in that order, because sorting produces a new table that the grid and later
' calls must use.
Imports DevExpress.XtraGrid.Columns
Imports System
Imports System.Linq
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios.Funciones
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports Utilitarios.CustomPrinter
Imports System.Runtime.InteropServices
Imports System.Configuration
Imports System.Security.Cryptography

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Runs only when points payment is enabled in the config file or by an active promotion, and a
    ''' customer is selected. It stores the card id and its balance table in form fields that other
    ''' code reads. A customer without a card (id 0) leaves the sale unchanged.
    ''' </summary>
    Public Sub buscarTarjetaPuntosCliente()
        Try

            If System.Configuration.ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Or PromocionesActivas.Any(Function(item) item.flag_pago_puntos = "S") Then
                If busGeneral.Codigo <> Nothing Then
                    idtarjeta = BLPuntos.buscarTarjetaPorIDPersona(busGeneral.Codigo)
                    If idtarjeta <> 0 Then
                        TBPuntos = BLPuntos.saldoPorTarjeta(idtarjeta, "T")
                        ' Switches the payment choice to points, but only when that radio group is
                        ' shown.
                        If rgPagaCon.Visible Then
                            rgPagaCon.EditValue = "P"
                        End If
                        ' The card discount lookup runs only when the credential contains this
                        ' marker.
                        If InStr(credencial, "TalraDor_") <> 0 Then
                            Dim DT_DsctoAdicional As New DataTable
                            DT_DsctoAdicional = BLPuntos.buscarPorcDsctoporTarjeta(idtarjeta)

                            ' If the lookup returns no rows, Rows(0) throws and the Catch below
                            ' shows the connection alert.
                            descuento_tarjeta = DT_DsctoAdicional.Rows(0).Item("porc_descuento")

                            flag_dscto_primera_compra = DT_DsctoAdicional.Rows(0).Item("flag_dscto_primera_compra")
                            ' A first-purchase card moves its rate into porc_descuento_adicional
                            ' and zeroes the card rate. The extra rate then survives only if the
                            ' card has no movements yet. For example, rate 0.10 with 0 movements
                            ' gives an additional 0.10 and a card rate of 0, while 3 movements
                            ' gives 0 for both.
                            If flag_dscto_primera_compra = "S" Then
                                nro_movimientos = BLPuntos.cuentaMovimientosPorTarjeta(idtarjeta)
                                porc_descuento_adicional = descuento_tarjeta
                                descuento_tarjeta = 0
                                If nro_movimientos > 0 Then
                                    porc_descuento_adicional = 0
                                End If
                            End If

                            If InStr(credencial, "TalraDor_") <> 0 Then
                                If (descuento_tarjeta > 0) Then
                                    ' Only lines with no discount yet get the card rate, stored as
                                    ' a percentage: 0.15 becomes 15. AcceptChanges then commits
                                    ' the edits.
                                    Dim drr As DataRow() = Tabla.Select("porcentaje_descuento=0")
                                    Dim i As Integer = 0
                                    While i < drr.Length
                                        drr(i).Item("porcentaje_descuento") = descuento_tarjeta * 100
                                        drr(i).Item("glosa_descuento") = "DESCUENTO POR TARJETA PUNTOS"
                                        i = i + 1
                                    End While
                                    Tabla.AcceptChanges()
                                End If
                            End If


                            ' Every line is recalculated so totals reflect any new percentages.
                            For Each x As DataRow In Tabla.Rows
                                Actualizar(x.Item("codigo_producto"))
                            Next
                        End If

                        ' With a balance row, the points controls are shown and filled from it.
                        ' With an empty balance table, only the points option is set and the
                        ' controls stay as they were.
                        If Not IsNothing(TBPuntos) Then
                            If TBPuntos.Rows.Count > 0 Then
                                lblPuntosDisponibles.Visible = True
                                txtPuntosDisponibles.Visible = True
                                rgPuntos.Visible = True
                                lblPuntosAplicados.Visible = True
                                txtPuntosAplicados.Visible = True
                                txtPuntosDisponibles.EditValue = TBPuntos.Rows(0).Item("Puntos Disponibles")
                                rgPuntos.EditValue = "S"
                            Else
                                rgPuntos.EditValue = "S"
                            End If
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            ' Any failure in the lookups or updates ends here, and the sale keeps whatever was
            ' applied before the error.
            AlertControl1.Show(Me, "Puntos", "Hubo Problemas en las conexión", ex.Message(), My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Registers the selected person as a customer record of type "01" and makes them the current
    ''' customer. It then raises each line's discount to the configured staff percentage.
    ''' </summary>
    Public Sub Bus_Personal()
        Try
            ' Skips registration when the selected row has a blank or zero identity number; the
            ' product panel is still validated afterwards.
            If Trim(busGeneral.Tabla.Rows(0).Item("dni")) <> "" AndAlso Trim(busGeneral.Tabla.Rows(0).Item("dni")) <> 0 Then


                Dim Entidad As New Auxiliar_BE
                ' Looks up an existing record by identity number. The entity below is only used to
                ' create one when the lookup returns 0, and carries just the name and number with
                ' neutral defaults.
                Personal_Codigo = Auxiliar_BL.Obtener_Codigo_Auxiliar("01", "", Trim(busGeneral.Tabla.Rows(0).Item("dni")), "", False)
                Entidad.Tipo_Auxiliar = "01"
                Entidad.Flag_PNatural = "S"
                Entidad.Tipo_Identidad = ""
                Entidad.Numero_Identidad = Trim(busGeneral.Tabla.Rows(0).Item("dni"))
                Entidad.Apellido_Paterno = ""
                Entidad.Apellido_Materno = ""
                Entidad.Nombres = ""
                Entidad.Auxiliar = busGeneral.Descripcion
                Entidad.Direccion = ""
                Entidad.Direccion_Entrega = ""
                Entidad.Codigo_Ubigeo = 0
                Entidad.Telefono = ""
                Entidad.Movil = ""
                Entidad.Email1 = ""
                Entidad.Cumpleanio = ""
                Entidad.Talla_Ropa = ""
                Entidad.Talla_Calzado = ""
                Entidad.Flag_Madre = "N"
                Entidad.Codigo_Vendedor = 0
                Entidad.Codigo_Estado = "01"
                Entidad.Flag_NoMailing = "N"
                Entidad.Obs_Auxiliar = ""
                Entidad.Flag_Multiple = "N"
                Entidad.Flag_Extranjero = "N"
                Entidad.Codigo_Pais = 0
                Entidad.Flag_Taller = "N"
                Entidad.Contacto = ""
                Entidad.Codigo_Ubigeo_Entrega = 0

                If Personal_Codigo = 0 Then
                    Personal_Codigo = Auxiliar_BL.Nuevo(Entidad, False)
                End If
                ' A non-positive code, from the lookup or from Nuevo, leaves the customer
                ' unchanged.
                If Personal_Codigo > 0 Then
                    If Auxiliar_BL.Actualiza_Personal(Personal_Codigo, "01") = True Then
                        ' Reloads the stored record so the customer fields use saved values rather
                        ' than the defaults built above.
                        Entidad = Auxiliar_BL.Obtener(Personal_Codigo, "01", False)
                        Aux_Codigo = Entidad.Codigo_Auxiliar
                        Aux_Desc = Entidad.Auxiliar
                        Aux_Identidad = Entidad.Numero_Identidad
                        Aux_Tipo_Identidad = Entidad.Tipo_Identidad
                        Aux_Tipo_Identidad_SUNAT = Entidad.Tipo_Identidad_SUNAT
                        Aux_Telefono = Entidad.Telefono
                        Aux_Direccion = Entidad.Direccion
                        Aux_EMail = Entidad.Email1
                        lblNombreCliente.Text = Aux_Desc
                        For Each row As DataRow In Tabla.Rows
                            ' Only raises discounts and never lowers them. With the setting at 20,
                            ' a line at 10 becomes 20 and is recalculated, while a line at 30
                            ' stays as it is.
                            If System.Configuration.ConfigurationManager.AppSettings("porc_venta_personal_pos") > row.Item("porcentaje_descuento") Then
                                row.Item("porcentaje_descuento") = System.Configuration.ConfigurationManager.AppSettings("porc_venta_personal_pos")
                                Actualizar(row.Item("codigo_producto"))
                            End If
                        Next
                        Actualizar_Labels()
                    End If
                End If
            End If

            Validar_Panel_Producto(False, 0)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message(), My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the discount-engine input from a sale line. Null category, season, purchase-type,
    ''' line and brand ids become 0, and a null parent code becomes an empty string. Dscto starts at
    ''' zero for the engine to fill.
    ''' </summary>
    Function ParametrosDescuento(ByRef detalle As DataRow) As TelviZo.BusinessEntities.ParametrosDescuento
        Dim Entidad As New TelviZo.BusinessEntities.ParametrosDescuento
        Entidad.Idcategoria = IIf(IsDBNull(detalle("idcategoria")), 0, detalle("idcategoria"))
        Entidad.TemporadaIdItem = IIf(IsDBNull(detalle("TemporadaIdItem")), 0, detalle("TemporadaIdItem"))
        Entidad.TipoCompraIdItem = IIf(IsDBNull(detalle("TipoCompraIdItem")), 0, detalle("TipoCompraIdItem"))
        Entidad.Idlinea = IIf(IsDBNull(detalle("idlinea")), 0, detalle("idlinea"))
        Entidad.Codigo_padre = IIf(IsDBNull(detalle("codigo_padre")), String.Empty, detalle("codigo_padre"))
        Entidad.Codigo_marca = IIf(IsDBNull(detalle("codigo_marca")), 0, detalle("codigo_marca"))
        Entidad.Cantidad = detalle("cantidad")
        ' Uses the list price unless the line is flagged as price-edited ("1"), in which case the
        ' edited unit price is used. A null flag counts as not edited.
        Entidad.Precio = If(IsDBNull(detalle("PrecioEditado")) = True OrElse detalle("PrecioEditado") <> "1", detalle("Precio"), detalle("precio_unitario"))
        Entidad.Dscto = Decimal.Zero
        Return Entidad
    End Function

    ''' <summary>
    ''' Adds the product currently selected in busGeneral to the sale. A product already present
    ''' gets one more unit instead of a new line, along with one more unit of its tied product
    ''' (codigo_amarre) if that is also present.
    ''' </summary>
    Public Sub Bus_Producto()
        codigo_amarre = ""
        stockInicial = busGeneral.Tabla.Rows(0).Item("Stock")
        codigo_amarre = busGeneral.Tabla.Rows(0).Item("codigo_amarre")

        ' Works on the grouped table so quantity lookups see the lines already sorted and
        ' promoted.
        Tabla = TablaAgrupada
        total_vale = 0

        For Each R As DataRow In Tabla.Rows
            ' Each matched path re-sorts, reruns promotions and rebinds before returning, so the
            ' rest of the method only runs for new products.
            If R("codigo_producto") = busGeneral.Codigo Then
                R("cantidad") += 1
                Actualizar(busGeneral.Codigo)
                Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
                TablaAgrupada = Tabla
                PromocionesMxN()
                GridControl1.DataSource = Tabla
                GridView2.RefreshData()
                GridView2.BestFitColumns()
                Validar_Panel_Producto(False, 0)

                If codigo_amarre <> "" Then
                    For Each X As DataRow In Tabla.Rows
                        If X("codigo_producto") = codigo_amarre Then
                            X("cantidad") += 1
                            Actualizar(codigo_amarre)
                            Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
                            TablaAgrupada = Tabla
                            PromocionesMxN()
                            GridControl1.DataSource = Tabla
                            GridView2.RefreshData()
                            GridView2.BestFitColumns()
                            Validar_Panel_Producto(False, 0)
                            Return
                        End If
                    Next
                End If

                Return
            End If
        Next

        ' Resets the edited-discount marker for the new line.
        porc_descuento_editado = -1

        ' The new line copies product attributes, prices, stock and costs from the search row,
        ' starting with quantity 1 and no gift units.
        Dim Row = Tabla.NewRow
        Row("codigo_producto") = busGeneral.Codigo
        Row("flag_inafecto") = busGeneral.Tabla.Rows(0).Item("flag_inafecto")
        Row("flag_donacion") = busGeneral.Tabla.Rows(0).Item("flag_donacion")
        Row("flag_dscto") = busGeneral.Tabla.Rows(0).Item("flag_dscto")
        Row("flag_icbper") = busGeneral.Tabla.Rows(0).Item("flag_icbper")
        Row("producto") = busGeneral.Descripcion
        Row("codigo_unimed") = busGeneral.Tabla.Rows(0).Item("codigo_unimed")
        Row("cantidad") = 1
        Row("cantidad_regalo") = 0
        Row("idcategoria") = busGeneral.Tabla.Rows(0).Item("idcategoria")
        Row("TemporadaIdItem") = busGeneral.Tabla.Rows(0).Item("TemporadaIdItem")
        Row("TipoCompraIdItem") = busGeneral.Tabla.Rows(0).Item("TipoCompraIdItem")
        Row("idlinea") = busGeneral.Tabla.Rows(0).Item("idlinea")
        Row("codigo_padre") = busGeneral.Tabla.Rows(0).Item("codigo_padre")
        Row("codigo_marca") = busGeneral.Tabla.Rows(0).Item("codigo_marca")
        Row("porc_descuento_back") = busGeneral.Tabla.Rows(0).Item("Dscto")
        Row("codigo_unimed_sunat") = busGeneral.Tabla.Rows(0).Item("codigo_unimed_sunat")
        Row("codigoGS1") = busGeneral.Tabla.Rows(0).Item("codigoGS1")
        ' A purchase-type item of "917" sets flag_consignacion to "S"; a null or any other value
        ' gives "N".
        If Not IsDBNull(busGeneral.Tabla.Rows(0).Item("TipoCompraIdItem")) AndAlso busGeneral.Tabla.Rows(0).Item("TipoCompraIdItem") = "917" Then
            Row("flag_consignacion") = "S"
        Else
            Row("flag_consignacion") = "N"
        End If

        Dim precio_tipo As String

        ' precio_tipo is computed from the distributor check but is not used further in this
        ' method.
        If CBool(chkPrecioDistribuidor.EditValue) Then
            precio_tipo = "D"
        Else
            precio_tipo = "P"
        End If

        Row("Precio") = busGeneral.Tabla.Rows(0).Item("Precio")
        Row("En Oferta") = busGeneral.Tabla.Rows(0).Item("En Oferta")
        Row("Oferta") = busGeneral.Tabla.Rows(0).Item("Oferta")
        Row("Dscto") = busGeneral.Tabla.Rows(0).Item("Dscto")

        Row("stock_fecha") = busGeneral.Tabla.Rows(0).Item("Stock")
        Row("stock") = busGeneral.Tabla.Rows(0).Item("Stock")
        Row("flag_no_kardex") = busGeneral.Tabla.Rows(0).Item("flag_no_kardex")
        Row("costo_movimiento") = busGeneral.Tabla.Rows(0).Item("costo_unitario")
        Row("costo_movimientod") = busGeneral.Tabla.Rows(0).Item("costo_unitario_md")

        Row("codigo_amarre") = codigo_amarre

        Tabla.Rows.Add(Row)
        Actualizar(busGeneral.Codigo)

        ' Rebuilds the global discount list on every new product. It starts from a copy of the
        ' agreement discounts, adds a placeholder with idmotor 0, then adds each row of
        ' TBDsctoGlobal.
        TablaGlobal = TablaGlobalConvenio.Copy
        Dim tabla_fila As DataRow = TablaGlobal.NewRow
        tabla_fila("idmotor") = 0
        tabla_fila("TipoDescuento") = "[-------SELECCIONAR DESCUENTO GLOBAL-------]"
        tabla_fila("IDPERSONA") = 0
        tabla_fila("Descuento") = 0
        tabla_fila("importe_descuento") = 0.0
        tabla_fila("codigo_vale_generico") = ""
        TablaGlobal.Rows.Add(tabla_fila)

        For Each drw As DataRow In TBDsctoGlobal.Rows
            Dim tabla_fila_b As DataRow = TablaGlobal.NewRow
            tabla_fila_b("idmotor") = drw.Item("idmotor")
            tabla_fila_b("TipoDescuento") = drw.Item("TipoDescuento")
            tabla_fila_b("IDPERSONA") = drw.Item("IDPERSONA")
            tabla_fila_b("Descuento") = drw.Item("Descuento")
            tabla_fila_b("importe_descuento") = drw.Item("importe_descuento")
            tabla_fila_b("codigo_vale_generico") = drw.Item("codigo_vale_generico")
            TablaGlobal.Rows.Add(tabla_fila_b)
        Next

        TablaGlobal = SortedDataTable(TablaGlobal, "idmotor asc")
        Dim dview_global As DataView
        dview_global = New DataView(TablaGlobal)
        ' ToTable with distinct set drops rows identical in all six columns, so a discount present
        ' in both sources appears once.
        TablaGlobal = dview_global.ToTable(True, "idmotor", "TipoDescuento", "IDPERSONA", "Descuento", "importe_descuento", "codigo_vale_generico")

        cbDescuentosGlobales.Properties.DataSource = TablaGlobal
        ' Resets the global discount choice each time a new product is added.
        cbDescuentosGlobales.EditValue = "0"

        Tabla = SortedDataTable(Tabla, "precio_unitario DESC") ' Ordena la tabla reemplazando la que esta en la variable
        TablaAgrupada = Tabla
        PromocionesMxN()
        ' When the product has a tied product, the search control is cleared and loaded with the
        ' tied code after the new line is added.
        If codigo_amarre.Trim.Length > 0 Then
            busGeneral.Focus()
            busGeneral.Limpiar()
            busGeneral.Filtro = ""
            busGeneral.Codigo = codigo_amarre
        End If

        GridControl1.DataSource = Tabla
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Validar_Panel_Producto(False, 0)
    End Sub
End Class
