' Handles what a quick retail sale form does after its search control (busGeneral) returns a
' customer, a staff member or a product, and applies the result to the sale lines held in Tabla. A
' customer's loyalty card can set the payment mode, show the points balance and put a card
' discount on lines that have no discount yet. A staff lookup reuses or creates the person's
' record and raises line discounts to a configured floor. A product lookup adds a new line or
' increments an existing one. Each path reprices changed lines through Actualizar; the product
' path also re-sorts Tabla, stores it back into TablaAgrupada and re-runs the MxN and combo
' promotions before rebinding GridControl1.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI.XtraReport
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.Parameters
Imports Reportes.Win
Imports DevExpress.Utils
Imports System.Math
Imports DevExpress.XtraPrinting
Imports SPM
Imports System.Configuration

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Applies the loyalty card of the customer selected in busGeneral. It runs only when the
    ''' flag_pago_puntos setting is "S" or an active promotion has IdMotor 3 or 4, and only when
    ''' both a customer code and a card are found.
    ''' </summary>
    Public Sub buscarTarjetaPuntosCliente()

        Try
            If (ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Or PromocionesActivas.Any(Function(p) (p.IdMotor = 4 Or p.IdMotor = 3))) Then
                If busGeneral.Codigo <> Nothing Then
                    idtarjeta = BLPuntos.buscarTarjetaPorIDPersona(busGeneral.Codigo)
                    ' idtarjeta is compared with Nothing, so an empty or default result means the
                    ' customer has no card and nothing below runs.
                    If Not idtarjeta = Nothing Then
                        TBPuntos = BLPuntos.saldoPorTarjeta(idtarjeta, "T")
                        ' The payment option is defaulted to "P" only while the pay-with selector
                        ' is visible.
                        If rgPagaCon.Visible = True Then
                            rgPagaCon.EditValue = "P"
                        End If
                        '-------DESCUENTO X TARJETA DE CONSUMO -------
                        If InStr(credencial, "TalraDor_") Then
                            ' Card discounts apply only when credencial contains that marker,
                            ' because InStr returns a nonzero position only on a match. Only the
                            ' first row of the card's discount table is read, so an empty table
                            ' raises an error that ends in the Catch alert.
                            Dim TablaTarjeta As New DataTable
                            TablaTarjeta = BLPuntos.buscarPorcDsctoporTarjeta(idtarjeta)
                            descuento_tarjeta = TablaTarjeta.Rows(0)("porc_descuento")
                            flag_dscto_primera_compra = TablaTarjeta.Rows(0)("flag_dscto_primera_compra")

                            ' A first-purchase card never uses the per-line card discount. Its
                            ' rate moves to porc_descuento_adicional and survives only while the
                            ' card has no movements. For example, a rate of 0.1 with 0 movements
                            ' gives an additional 0.1 and a card discount of 0; with 3 movements
                            ' both become 0.
                            If flag_dscto_primera_compra = "S" Then
                                nro_movimientos = BLPuntos.cuentaMovimientosPorTarjeta(idtarjeta)
                                porc_descuento_adicional = descuento_tarjeta
                                descuento_tarjeta = 0
                                If nro_movimientos > 0 Then
                                    porc_descuento_adicional = 0
                                End If
                            End If

                            If InStr(credencial, "TalraDor_") Then
                                If Convert.ToDouble(descuento_tarjeta) > 0 Then
                                    ' Only lines without a discount receive the card rate, so
                                    ' discounts already on a line are kept. The rate is a fraction
                                    ' and is written as a percentage, so 0.15 becomes 15.
                                    Dim arr() As DataRow = Tabla.Select("porcentaje_descuento=0")
                                    For r As Integer = 0 To arr.Length - 1
                                        Dim row As DataRow = arr(r)
                                        row("porcentaje_descuento") = descuento_tarjeta * 100
                                        row("glosa_descuento") = "DESCUENTO POR TARJETA PUNTOS"
                                    Next

                                    ' AcceptChanges commits the edits, so these rows are no longer
                                    ' marked as modified.
                                    Tabla.AcceptChanges()

                                End If
                            End If

                            ' Every line is repriced, even when no discount was changed above.
                            For Each dr As DataRow In Tabla.Rows
                                Actualizar(dr("codigo_producto"))
                            Next
                        End If
                        ' rgPuntos is set to "S" whether or not a balance row comes back, but the
                        ' points labels and boxes are shown only when one does.
                        If Not IsNothing(TBPuntos) Then
                            If TBPuntos.Rows.Count > 0 Then
                                lblPuntosDisponibles.Visible = True
                                txtPuntosDisponibles.Visible = True
                                rgPuntos.Visible = True
                                lblPuntosAplicados.Visible = True
                                txtPuntosAplicados.Visible = True
                                txtPuntosDisponibles.EditValue = TBPuntos.Rows(0)("Puntos Disponibles")
                                rgPuntos.EditValue = "S"
                            Else
                                rgPuntos.EditValue = "S"
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure, including one from a lookup, is shown as an alert and not rethrown, so
            ' whatever was set before the failure stays as it is.
            AlertControl1.Show(Me, "Puntos", "Hubo Problemas en las conexión", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Registers the person picked in busGeneral as an auxiliary of type "01", reusing a record
    ''' found by DNI or creating one. It then copies that record into the Aux_ fields and applies
    ''' the staff discount floor to the sale lines.
    ''' </summary>
    Public Sub Bus_Personal()
        Try
            ' A blank DNI, or one equal to zero, skips registration, but the panel validation at
            ' the end still runs.
            If Not Trim(busGeneral.Tabla.Rows(0)("dni")) = "" AndAlso Not Trim(busGeneral.Tabla.Rows(0)("dni")) = 0 Then
                Dim Auxiliar As New Auxiliar_BE
                ' A result of 0 means no auxiliary with this DNI exists yet, and that is what
                ' makes Nuevo run below.
                Personal_Codigo = Auxiliar_BL.Obtener_Codigo_Auxiliar("01", "", Trim(busGeneral.Tabla.Rows(0)("dni")), "", False)

                ' Only the DNI and the display name carry data; every other field gets an empty
                ' string, a zero, "N", or the state "01".
                Auxiliar.Tipo_Auxiliar = "01"
                Auxiliar.Flag_PNatural = "S"
                Auxiliar.Tipo_Identidad = ""
                Auxiliar.Numero_Identidad = Trim(busGeneral.Tabla.Rows(0)("dni"))
                Auxiliar.Apellido_Paterno = ""
                Auxiliar.Apellido_Materno = ""
                Auxiliar.Nombres = ""
                Auxiliar.Auxiliar = busGeneral.Descripcion
                Auxiliar.Direccion = ""
                Auxiliar.Direccion_Entrega = ""
                Auxiliar.Codigo_Ubigeo = 0
                Auxiliar.Telefono = ""
                Auxiliar.Movil = ""
                Auxiliar.Email1 = ""
                Auxiliar.Cumpleanio = ""
                Auxiliar.Talla_Ropa = ""
                Auxiliar.Talla_Calzado = ""
                Auxiliar.Flag_Madre = "N"
                Auxiliar.Codigo_Vendedor = 0
                Auxiliar.Codigo_Estado = "01"
                Auxiliar.Flag_NoMailing = "N"
                Auxiliar.Obs_Auxiliar = ""
                Auxiliar.Flag_Multiple = "N"
                Auxiliar.Flag_Extranjero = "N"
                Auxiliar.Codigo_Pais = 0
                Auxiliar.Flag_Taller = "N"
                Auxiliar.Contacto = ""
                Auxiliar.Codigo_Ubigeo_Entrega = 0

                If Personal_Codigo = 0 Then
                    Personal_Codigo = Auxiliar_BL.Nuevo(Auxiliar, False)
                End If

                ' The Aux_ fields are filled only when a code exists and Actualiza_Personal
                ' returns True. The record is then read again, so the fields reflect what is
                ' stored, including the SUNAT identity type.
                If Personal_Codigo > 0 Then
                    If Auxiliar_BL.Actualiza_Personal(Personal_Codigo, "01") = True Then
                        Dim Auxiliar2 As Auxiliar_BE = Auxiliar_BL.Obtener(Personal_Codigo, "01", False)
                        Aux_Codigo = Auxiliar2.Codigo_Auxiliar
                        Aux_Desc = Auxiliar2.Auxiliar
                        Aux_Identidad = Auxiliar2.Numero_Identidad
                        Aux_Tipo_Identidad = Auxiliar2.Tipo_Identidad
                        Aux_Tipo_Identidad_SUNAT = Auxiliar2.Tipo_Identidad_SUNAT
                        Aux_Telefono = Auxiliar2.Telefono
                        Aux_Direccion = Auxiliar2.Direccion
                        Aux_EMail = Auxiliar2.Email1

                        Me.DockPanel2.Text = Aux_Desc

                        For Each dr As DataRow In Tabla.Rows
                            ' Any line whose discount is below the porc_venta_personal_pos setting
                            ' is raised to it, and higher discounts are left alone. With a setting
                            ' of 20, a line at 10 becomes 20 and a line at 30 stays 30. Only
                            ' raised lines are repriced.
                            If ConfigurationManager.AppSettings("porc_venta_personal_pos") > dr("porcentaje_descuento") Then
                                dr("porcentaje_descuento") = ConfigurationManager.AppSettings("porc_venta_personal_pos")
                                Actualizar(dr("codigo_producto"))
                            End If
                        Next

                        ' Labels are refreshed once, after all lines have been adjusted.
                        Actualizar_Labels()

                    End If
                End If

            End If

            ' Runs on every call that does not fail, whether or not a person was registered.
            Validar_Panel_Producto(False, 0)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Copies a sale line into a ParametrosDescuento without changing the row. A null category,
    ''' season, purchase type, line or brand becomes 0, and a null parent code becomes an empty
    ''' string. IdCaracteristica and IdTipoCompra repeat the season and purchase-type items.
    ''' </summary>
    Public Function ParametrosDescuento(ByRef detalle As DataRow) As ParametrosDescuento
        Dim entidad = New ParametrosDescuento
        entidad.Idcategoria = IIf(IsDBNull(detalle("idcategoria")), 0, detalle("idcategoria"))
        entidad.TemporadaIdItem = IIf(IsDBNull(detalle("TemporadaIdItem")), 0, detalle("TemporadaIdItem"))
        entidad.IdCaracteristica = entidad.TemporadaIdItem
        entidad.TipoCompraIdItem = IIf(IsDBNull(detalle("TipoCompraIdItem")), 0, detalle("TipoCompraIdItem"))
        entidad.IdTipoCompra = entidad.TipoCompraIdItem
        entidad.Idlinea = IIf(IsDBNull(detalle("idlinea")), 0, detalle("idlinea"))
        entidad.Codigo_padre = IIf(IsDBNull(detalle("codigo_padre")), String.Empty, detalle("codigo_padre"))
        entidad.Codigo_marca = IIf(IsDBNull(detalle("codigo_marca")), 0, detalle("codigo_marca"))
        entidad.Cantidad = detalle("cantidad")
        ' A price edited on the line (PrecioEditado "1") wins over the catalog Precio column, and
        ' a null flag counts as not edited. Cantidad has no null guard.
        If Not IsDBNull(detalle("PrecioEditado")) AndAlso detalle("PrecioEditado") = "1" Then
            entidad.Precio = detalle("precio_unitario")
        Else
            entidad.Precio = detalle("Precio")
        End If
        ' The discount always starts at 0 here.
        entidad.Dscto = 0

        Return entidad
    End Function
    ''' <summary>
    ''' Adds the product returned by busGeneral to the sale, or adds one unit to its line if it is
    ''' already there. It then reprices, re-sorts, reapplies promotions and rebinds the grid.
    ''' </summary>
    Public Sub Bus_Producto()

        codigo_amarre = ""

        stockInicial = busGeneral.Tabla.Rows(0)("Stock")
        ' codigo_amarre holds the product linked to this one, as read from the search result.
        codigo_amarre = busGeneral.Tabla.Rows(0)("codigo_amarre")

        ' Tabla restarts from TablaAgrupada, the sorted table that each path stores back.
        Tabla = TablaAgrupada
        For Each row As DataRow In Tabla.Rows
            ' An existing line gains one unit instead of a duplicate row. The sub exits right
            ' after, so replacing Tabla with a sorted copy inside the loop does not disturb the
            ' iteration.
            If row("codigo_producto") = busGeneral.Codigo Then
                row("cantidad") = row("cantidad") + 1
                Actualizar(busGeneral.Codigo)
                ' Lines are sorted by unit price, highest first, before the MxN and combo
                ' promotions run, and TablaAgrupada is kept equal to the sorted table.
                Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
                TablaAgrupada = Tabla
                PromocionesMxN()
                PromocionesCombos()
                GridControl1.DataSource = Tabla
                GridView2.RefreshData()
                GridView2.BestFitColumns()
                Validar_Panel_Producto(False, 0)

                ' The linked product is also incremented, but only if it already has a line. If it
                ' has none, this path adds nothing for it and exits.
                If codigo_amarre <> "" Then
                    For Each row2 As DataRow In Tabla.Rows
                        If row2("codigo_producto") = codigo_amarre Then
                            row2("cantidad") = row2("cantidad") + 1
                            Actualizar(codigo_amarre)
                            Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
                            TablaAgrupada = Tabla
                            PromocionesMxN()
                            PromocionesCombos()
                            GridControl1.DataSource = Tabla
                            GridView2.RefreshData()
                            GridView2.BestFitColumns()
                            Validar_Panel_Producto(False, 0)
                            Exit Sub
                        End If
                    Next
                End If

                Exit Sub
            End If
        Next

        ' porc_descuento_editado is reset to -1 before the new line is priced.
        porc_descuento_editado = -1
        Dim NuevaFila As DataRow = Tabla.NewRow
        NuevaFila("codigo_producto") = busGeneral.Codigo
        NuevaFila("flag_inafecto") = busGeneral.Tabla.Rows(0)("flag_inafecto")
        NuevaFila("flag_donacion") = busGeneral.Tabla.Rows(0)("flag_donacion")
        NuevaFila("flag_dscto") = busGeneral.Tabla.Rows(0)("flag_dscto")
        NuevaFila("flag_icbper") = busGeneral.Tabla.Rows(0)("flag_icbper")
        NuevaFila("producto") = busGeneral.Descripcion
        NuevaFila("codigo_unimed") = busGeneral.Tabla.Rows(0)("codigo_unimed")
        NuevaFila("cantidad") = 1
        NuevaFila("cantidad_regalo") = 0
        NuevaFila("idcategoria") = busGeneral.Tabla.Rows(0)("idcategoria")
        NuevaFila("TemporadaIdItem") = busGeneral.Tabla.Rows(0)("TemporadaIdItem")
        NuevaFila("TipoCompraIdItem") = busGeneral.Tabla.Rows(0)("TipoCompraIdItem")
        NuevaFila("idlinea") = busGeneral.Tabla.Rows(0)("idlinea")
        NuevaFila("codigo_padre") = busGeneral.Tabla.Rows(0)("codigo_padre")
        NuevaFila("codigo_marca") = busGeneral.Tabla.Rows(0)("codigo_marca")
        NuevaFila("porc_descuento_back") = busGeneral.Tabla.Rows(0)("Dscto")
        NuevaFila("codigo_unimed_sunat") = busGeneral.Tabla.Rows(0)("codigo_unimed_sunat")
        ' flag_consignacion is "S" only when the purchase-type item equals "917"; a null value
        ' gives "N".
        If Not IsDBNull(busGeneral.Tabla.Rows(0)("TipoCompraIdItem")) AndAlso busGeneral.Tabla.Rows(0)("TipoCompraIdItem") = "917" Then
            NuevaFila("flag_consignacion") = "S"
        Else
            NuevaFila("flag_consignacion") = "N"
        End If
        Dim Precio As String
        If chkPrecioDistribuidor.EditValue Then
            Precio = "D"
        Else
            Precio = "P"
        End If
        NuevaFila("Precio") = busGeneral.Tabla.Rows(0)("Precio")
        NuevaFila("En Oferta") = busGeneral.Tabla.Rows(0)("En Oferta")
        NuevaFila("Oferta") = busGeneral.Tabla.Rows(0)("Oferta")
        NuevaFila("Dscto") = busGeneral.Tabla.Rows(0)("Dscto")
        ' stock_fecha and stock both start from the Stock value of the search result.
        NuevaFila("stock_fecha") = busGeneral.Tabla.Rows(0)("Stock")
        NuevaFila("stock") = busGeneral.Tabla.Rows(0)("Stock")
        NuevaFila("flag_no_kardex") = busGeneral.Tabla.Rows(0)("flag_no_kardex")
        NuevaFila("costo_movimiento") = busGeneral.Tabla.Rows(0)("costo_unitario")
        NuevaFila("costo_movimientod") = busGeneral.Tabla.Rows(0)("costo_unitario_md")
        NuevaFila("codigo_amarre") = codigo_amarre
        NuevaFila("codigoGS1") = busGeneral.Tabla.Rows(0)("codigoGS1")
        Tabla.Rows.Add(NuevaFila)

        ' The new line is priced before the global discount list is rebuilt.
        Actualizar(busGeneral.Codigo)
        ' The global discount list is rebuilt from a copy of TablaGlobalConvenio, then a
        ' placeholder row with idmotor 0, then each row of TBDsctoGlobal.
        TablaGlobal.Clear()
        TablaGlobal = TablaGlobalConvenio.Copy()
        Dim row3 As DataRow = TablaGlobal.NewRow()
        row3("idmotor") = 0
        row3("TipoDescuento") = "[-------SELECCIONAR DESCUENTO GLOBAL-------]"
        row3("IDPERSONA") = 0
        row3("Descuento") = 0
        row3("importe_descuento") = 0.0
        TablaGlobal.Rows.Add(row3)
        For Each row As DataRow In TBDsctoGlobal.Rows
            Dim rowP As DataRow = TablaGlobal.NewRow()
            rowP("idmotor") = row("idmotor")
            rowP("TipoDescuento") = row("TipoDescuento")
            rowP("IDPERSONA") = row("IDPERSONA")
            rowP("Descuento") = row("Descuento")
            rowP("importe_descuento") = row("importe_descuento")
            rowP("codigo_vale_generico") = row("codigo_vale_generico")
            TablaGlobal.Rows.Add(rowP)
        Next
        ' Sorting by idmotor ascending puts the placeholder ahead of rows with positive idmotor.
        ' ToTable with distinct set to True then drops rows that match in all six columns, so a
        ' discount found in both sources appears once.
        TablaGlobal = SortedDataTable(TablaGlobal, "idmotor asc")
        Dim dataView As New DataView(TablaGlobal)
        Me.TablaGlobal = dataView.ToTable(True, "idmotor", "TipoDescuento", "IDPERSONA", "Descuento", "importe_descuento", "codigo_vale_generico")
        cbDescuentosGlobales.Properties.DataSource = TablaGlobal
        ' The combo is reset to the placeholder key 0, so no global discount is selected after a
        ' product is added.
        cbDescuentosGlobales.EditValue = "0"

        Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
        TablaAgrupada = Tabla
        PromocionesMxN()
        PromocionesCombos()

        ' When there is a linked product, the search control is focused and cleared, and then
        ' given that product's code.
        If codigo_amarre.Trim.Length > 0 Then
            busGeneral.Focus()
            busGeneral.Limpiar()
            busGeneral.Codigo = codigo_amarre
        End If

        ' The grid is rebound to the final sorted table and the product panel is validated, just
        ' as in the increment path.
        GridControl1.DataSource = Tabla
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Validar_Panel_Producto(False, 0)

    End Sub
End Class
