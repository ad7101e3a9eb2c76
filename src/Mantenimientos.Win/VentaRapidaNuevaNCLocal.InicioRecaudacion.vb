' Loads an existing sales document into this credit-note form, works out the amounts being
' returned, and prints a reversal ticket. Inicio sets up editors and labels from application
' settings and reads the exchange and tax rates. It then calls Cargar_Datos, which pulls the
' header and detail lines for Idtransaccion into Tabla with every quantity reset to zero.
' Actualizar recomputes one row's subtotal, tax, taxable base and stock.
' preparar_ticket_recaudacion fills BETicketRecaudacion from rows with a quantity, and must run
' before Imprimir_Ticket_Recaudacion_Reversa, whose total line prints the amount stored there.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports System.Data
Imports SPM

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Picks the quantity editor from the "flag_touch_panel" setting. The text is converted to
    ''' Boolean, so it must read "True" or "False".
    ''' </summary>
    Sub Validar_TouchPanel()
        Dim flag_touch_panel As Boolean = ConfigurationManager.AppSettings("flag_touch_panel")
        If flag_touch_panel = True Then
            colCantidad.ColumnEdit = cbDecimal
        Else
            colCantidad.ColumnEdit = txtEntero
        End If
    End Sub
    Sub Tipo_Cambio()
        ' Fills BE_Tipo_Cambio for today's date. The caption set in Inicio does not use it; that
        ' caption reads the "tipo_cambio_pos" setting instead.
        BE_Tipo_Cambio = TelviZo.BusinessLogic.Tipo_Cambio_BL.Obtener("02", Now.Date)
    End Sub
    ''' <summary>
    ''' Startup sequence. Tasa_IGV runs before Cargar_Datos, so if Cargar_Datos succeeds, the
    ''' document's own tax percentage overwrites the rate read for the current month.
    ''' </summary>
    Sub Inicio()

        Validar_TouchPanel()

        Tipo_Cambio()

        ' The setting is shown with three decimals, so 3.7 is displayed as "3.700".
        lbTipoCambio.Caption = "Tipo de Cambio : " & Format(CDec(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n3")

        lbTienda.Caption = ConfigurationManager.AppSettings("nombre_tienda_pos")
        ' When this flag is "S", amounts are treated as whole numbers. The masks below hide
        ' decimals, and Actualizar rounds its results to integers.
        Dim IsValorAproximado As Boolean = ConfigurationManager.AppSettings("redondea_igv_pos") = "S"

        If IsValorAproximado Then
            UcDecimal.Mascara = "f0"
            UcDecimal.NroDecimal = False

            txtDecimal.Mask.EditMask = "f0"
        Else

            UcDecimal.Mascara = "n"
            UcDecimal.NroDecimal = True

            txtDecimal.Mask.EditMask = "n"

        End If

        Dim fileExists As Boolean

        ' The logo is loaded only when a path is configured and the file exists. Otherwise peFoto
        ' keeps its current image and no error is raised.
        If ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
        Else
            fileExists = My.Computer.FileSystem.FileExists(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
            If fileExists = True Then
                peFoto.Image = Image.FromFile(ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
            End If
        End If

        Timer1.Start()
        Tasa_IGV(Now.Year, Now.Month)
        Cargar_Datos()

    End Sub
    Sub Tasa_IGV(Anio As Integer, Mes As Integer)
        Try
            ' Any failure is reported through the alert and swallowed, leaving IGV at its previous
            ' value.
            IGV = TelviZo.BusinessLogic.Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Cargar_Datos()
        Try
            ' The defaults set here describe a walk-in customer. They are overwritten by the
            ' document header right below, so they remain only if the lookup throws partway
            ' through.
            TBDocumentos = TelviZo.BusinessLogic.Documento_BL.Listar_Todos("flag_venta='S'")
            Codigo_Movimiento_Caja_Ref = 0
            Aux_Codigo = CInt(ConfigurationManager.AppSettings("codigo_auxiliar_pos"))
            Vend_Codigo = 0
            Aux_Desc = "CLIENTES VARIOS"
            Aux_Identidad = ""
            Vend_Desc = ""
            Aux_direccion = ""

            BE = TelviZo.BusinessLogic.DocumentoVenta_BL.ObtenerCabecera(Idtransaccion, "")
            ' Stores the document's flag in the in-memory settings. The printer routine later
            ' reads "IsMatricial" back to choose narrower column widths and its header layout.
            ConfigurationManager.AppSettings.Set("IsMatricial", BE.flag_matricial)

            Aux_Codigo = BE.Idpersona
            Aux_Desc = BE.Nombre
            Aux_Tipo_Identidad = BE.Tipo_Identidad_Sunat
            Aux_Identidad = BE.Identidad
            fecha_doc_referencia = BE.Fecha
            sucursal_origen = BE.sucursal_origen
            documento_ref_sucursal = BE.documento_ref_sucursal
            Dim BE_Persona As New TelviZo.BusinessEntities.Persona_BE
            BE_Persona = TelviZo.BusinessLogic.Persona_BL.Obtener(BE.Idpersona)

            Aux_direccion = BE_Persona.Direccion
            DockPanel2.Text = Aux_Desc

            busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.VENDEDOR
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = False
            busGeneral.Editar = False
            Vend_Codigo = BE.Idvendedor
            busGeneral.Codigo = Vend_Codigo
            Codigo_Movimiento_Caja_Ref = BE.Idtransaccion
            Flag_Venta_Personal = BE.Flag_Venta_Personal
            ' From here on, tax calculations in Actualizar use the percentage saved on the
            ' original document.
            IGV = BE.Porc_impuesto

            Dim IsPuntos As Boolean = ConfigurationManager.AppSettings("flag_pago_puntos") = "S"

            If IsPuntos Then
                ' BEParametrosPuntos is read only when point payments are enabled. Otherwise
                ' porcentaje_puntos keeps whatever value it already had.
                porcentaje_puntos = BEParametrosPuntos.porcentaje_puntos
            End If

            puntos_ganados = BE.Puntos_ganados
            puntos_aplicados = BE.PuntosAplicados
            importe_descuento = BE.Importe_Descuento

            importe_total_venta = BE.Importe_Total

            txtDscto.EditValue = BE.Porc_descuento
            ' Tabla holds the returnable detail lines of the referenced document. The extra "Ok"
            ' column starts as DBNull and is set to True by Actualizar only for matching rows.
            Tabla = TelviZo.BusinessLogic.DocumentoVenta_BL.ListaDetalleNotaCredito(BE.Idtransaccion)

            Tabla.Columns.Add("Ok", GetType(Boolean))
            ' Accepting here makes the new column part of the baseline before the per-row edits
            ' that follow.
            Tabla.AcceptChanges()
            Dim dt As DataRow

            For Each dt In Tabla.Rows
                ' Both stock columns are zeroed when either is null, because Actualizar adds the
                ' quantity to "stock_fecha" and would fail on a DBNull.
                Dim IsStock As Boolean = IsDBNull(dt.Item("stock_fecha")) Or IsDBNull(dt.Item("stock"))

                If IsStock Then
                    dt.Item("stock_fecha") = 0
                    dt.Item("stock") = 0
                End If

                ' Each line starts with nothing returned. Actualizar then recomputes the derived
                ' columns, so every amount begins at zero; for example, a quantity of 0 at any
                ' price gives a subtotal of 0.
                dt.Item("cantidad") = 0
                Actualizar(dt.Item("codigo_producto"), dt.Item("secuencia"))
                Actualizar_Labels()

            Next
            ' Accepting again clears the row states, so the recalculations are not treated as
            ' pending edits.
            Tabla.AcceptChanges()

            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()
            GridView2.FocusedRowHandle = 0
            ' Focus goes to the quantity cell of the first row with its editor open, so the user
            ' can type a returned quantity at once.
            GridView2.FocusedColumn = GridView2.Columns("cantidad")
            GridView2.ShowEditor()
            Dim IsConsecionario As Boolean = ConfigurationManager.AppSettings("sucursal_concesionario")

            ' For concessionaire branches, three of the credit-note type options are disabled and
            ' the option at index 2 is forced. This relies on the radio group having at least four
            ' items.
            If IsConsecionario Then

                rgTipoNotaCredito.Properties.Items(0).Enabled = False
                rgTipoNotaCredito.Properties.Items(3).Enabled = False
                rgTipoNotaCredito.Properties.Items(1).Enabled = False

                rgTipoNotaCredito.SelectedIndex = 2

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' ID is the new transaction the ticket belongs to. Only rows with a non-zero quantity become
    ''' detail lines.
    ''' </summary>
    Sub preparar_ticket_recaudacion(ByVal ID As Integer)
        Dim lista As New List(Of TicketRecaudacion_BE.DetalleBE)
        BETicketRecaudacion.IDSUCURSAL = ConfigurationManager.AppSettings("idsucursal")
        BETicketRecaudacion.IDVENDEDOR = Vend_Codigo
        BETicketRecaudacion.IDPERSONA = Aux_Codigo
        BETicketRecaudacion.EAN = "2012196621950"
        BETicketRecaudacion.CODIGO_ESTADO = "12"
        ' The total is formatted with two decimals, converted back, and negated because this is a
        ' reversal. For example, Total 100 and Impuesto 18 give "118.00", stored as -118.
        BETicketRecaudacion.IMPORTE = Math.Round(Format(Total + Impuesto, "n") * -1, 2)
        BETicketRecaudacion.TIPO = "R"
        BETicketRecaudacion.IDTRANSACCION = ID
        Dim bedetalle As TicketRecaudacion_BE.DetalleBE
        Dim dt As DataRow
        For Each dt In Tabla.Rows
            If dt.Item("cantidad") = 0 Then

            Else
                bedetalle = New TicketRecaudacion_BE.DetalleBE
                bedetalle.CODIGO_PRODUCTO = dt.Item("codigo_producto")
                bedetalle.CANTIDAD = dt.Item("cantidad")
                bedetalle.PRECIO_UNITARIO = dt.Item("precio_unitario")
                bedetalle.PORC_DSCTO1 = dt.Item("porc_descuento1")
                bedetalle.PORC_DSCTO2 = dt.Item("porc_descuento2")
                bedetalle.IMPORTE_TOTAL = dt.Item("importe_total")
                bedetalle.GLOSA_DESCUENTO = dt.Item("glosa_descuento")
                lista.Add(bedetalle)
            End If
        Next
        ' The list replaces any previous detail list, so calling this twice does not duplicate
        ' lines.
        BETicketRecaudacion.detalles = lista

    End Sub
    ''' <summary>
    ''' Writes the reversal ticket to a text file and hands the file to ImpresionTicket_BL for
    ''' printing. It reads BETicketRecaudacion.IMPORTE, so preparar_ticket_recaudacion must have run
    ''' first.
    ''' </summary>
    Public Sub Imprimir_Ticket_Recaudacion_Reversa(ByVal ticket_recaudacion As Integer)
        Dim librillo As System.IO.StreamWriter = Nothing
        Try

            Dim base_imponible As String
            Dim tamano_razon_social As Integer
            Dim tamano_ruc As Integer
            Dim tamano_descripcion As Integer
            Dim tamano_cantidades As Integer
            Dim tamano_precios As Integer
            Dim tamano_importe As Integer
            Dim tamano_totales As Integer
            Dim tamano_subtotal As Integer
            Dim texto_documento As String

            Dim emitir_ticket_recaudacion As ImprimirTicket = New ImprimirTicket
            Dim total_descuento As Decimal = 0.00

            base_imponible = ""


            ' Column widths depend on two settings. The electronic layout is widest, the matrix
            ' variant narrows it, and the plain layout uses its own fixed set.
            Dim IsElectronico As Boolean = ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")
            If IsElectronico Then

                tamano_razon_social = 44
                tamano_ruc = 44
                tamano_descripcion = 19
                tamano_cantidades = 5
                tamano_precios = 8
                tamano_importe = 9
                tamano_totales = 33
                tamano_subtotal = 25

                Dim IsMatricial As Boolean = ConfigurationManager.AppSettings("IsMatricial").Equals("1")
                If IsMatricial Then

                    tamano_razon_social = 38
                    tamano_ruc = 40
                    tamano_descripcion = 16
                    tamano_cantidades = 5
                    tamano_precios = 8
                    tamano_importe = 6
                    tamano_totales = 30
                    tamano_subtotal = 20
                End If
                texto_documento = "Comanda Rec. Reversa : "
            Else

                tamano_razon_social = 40
                tamano_ruc = 40
                tamano_descripcion = 16
                tamano_cantidades = 5
                tamano_precios = 8
                tamano_importe = 8
                tamano_totales = 30
                tamano_subtotal = 24

                texto_documento = "Comanda Rec. Reversa : "
            End If

            Dim archivo As String
            ' Randomize seeds Rnd, whose value becomes part of the file name, so repeated tickets
            ' normally go to different files in the configured folder.
            Randomize()
            Dim IsTXT As Boolean = ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")
            If IsTXT Then

                archivo = ConfigurationManager.AppSettings("TXT") & Rnd() & ".txt"
                ' In the electronic path the file is opened for appending with Unicode encoding.
                ' The other path creates or overwrites it through File.CreateText.
                librillo = New System.IO.StreamWriter(archivo, True, System.Text.Encoding.Unicode)
            Else

                archivo = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
                librillo = System.IO.File.CreateText(archivo)
            End If
            Dim IsSimple As Boolean = ConfigurationManager.AppSettings("IsFacElectronica").Equals("0")
            If IsSimple Then
                ' When the setting is "0", raw printer control sequences are written before and
                ' after the store name.
                librillo.WriteLine(ChrW(27) + "!" + ChrW(17))
            End If
            librillo.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), tamano_ruc))
            Dim IsDobleImpresion As Boolean = ConfigurationManager.AppSettings("IsFacElectronica").Equals("0")
            If IsDobleImpresion Then
                librillo.WriteLine(ChrW(27) + "@")
            End If
            librillo.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), tamano_razon_social))
            librillo.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), tamano_razon_social))
            librillo.WriteLine(StrDup(tamano_razon_social, " "))

            Dim comanda As String = texto_documento
            librillo.Write(comanda)
            ' Values are right-aligned against the label to fill the line. "Comanda Rec. Reversa :
            ' " is 23 characters, so with width 44 the number is padded to 21. PadLeft never
            ' truncates, so longer values overflow the line.
            librillo.WriteLine((ticket_recaudacion.ToString).PadLeft(tamano_razon_social - comanda.Length))

            comanda = "Fecha                : "
            librillo.Write(comanda)
            librillo.WriteLine((Date.Now.ToString("dd/MM/yyyy HH:mm:ss")).PadLeft(tamano_razon_social - comanda.Length))

            comanda = "Vendedor             : "
            librillo.Write(comanda)
            librillo.WriteLine((Vend_Desc).PadLeft(tamano_razon_social - comanda.Length))

            librillo.WriteLine(StrDup(tamano_razon_social, "="))
            Dim IsDetallado As Boolean = ConfigurationManager.AppSettings("IsMatricial").Equals("1")
            If IsDetallado Then
                librillo.WriteLine("  Descripcion ".PadLeft(tamano_descripcion) & " " & " Cant.".PadLeft(tamano_cantidades) & " " & "P.Unit. ".PadLeft(tamano_precios) & " " & "Total  ".PadLeft(tamano_importe))
            Else
                librillo.WriteLine("  Descripcion   ".PadLeft(tamano_descripcion) & " " & " Cant.".PadLeft(tamano_cantidades) & " " & " P.Unit. ".PadLeft(tamano_precios) & " " & " Total  ".PadLeft(tamano_importe))
            End If

            librillo.WriteLine(StrDup(tamano_razon_social, "="))

            Dim dt As DataRow
            Dim total_productos As Integer = 0
            Dim precio_unit As Decimal
            For Each dt In Tabla.Rows

                Dim IsGeneralDscto As Boolean = ConfigurationManager.AppSettings("redondea_igv_pos") = "S"

                If IsGeneralDscto Then
                    ' This is the unit price after the line discount. For example, a price of 10
                    ' with a 10 percent discount gives 9.00; in the rounded mode it is rounded to
                    ' two decimals with midpoints away from zero.
                    precio_unit = Math.Round((dt.Item("precio_unitario")) - (((dt.Item("porc_descuento") / 100) * dt.Item("precio_unitario"))), 2, MidpointRounding.AwayFromZero)
                Else
                    precio_unit = ((dt.Item("precio_unitario")) - (((dt.Item("porc_descuento") / 100) * dt.Item("precio_unitario"))))
                End If
                librillo.WriteLine(dt.Item("codigo_producto").ToString.PadRight(tamano_razon_social))
                ' Descriptions longer than the column are cut to its width. Shorter ones are
                ' padded so that quantity, price and total stay aligned.
                Dim IsDescripcionGrande As Boolean = dt.Item("producto").ToString.Length > tamano_descripcion
                If IsDescripcionGrande Then
                    librillo.WriteLine(dt.Item("producto").Substring(0, tamano_descripcion).ToString.PadRight(tamano_descripcion) & " " & Format((dt.Item("cantidad")), "n").PadLeft(tamano_cantidades) & " " & Format(precio_unit, "n").PadLeft(tamano_precios) & " " & Format((precio_unit * dt.Item("cantidad")), "n").PadLeft(tamano_importe))
                    total_productos = total_productos + dt.Item("cantidad")
                Else
                    librillo.WriteLine(dt.Item("producto").ToString.PadRight(tamano_descripcion) & " " & Format((dt.Item("cantidad")), "n").PadLeft(tamano_cantidades) & " " & Format(precio_unit, "n").PadLeft(tamano_precios) & " " & Format((precio_unit * dt.Item("cantidad")), "n").PadLeft(tamano_importe))
                    total_productos = total_productos + dt.Item("cantidad")
                End If

            Next


            librillo.WriteLine((StrDup(8, "=")).PadLeft(tamano_razon_social))
            ' The ticket total comes from BETicketRecaudacion.IMPORTE, so it is printed negative,
            ' not summed from the lines above.
            librillo.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(tamano_totales) & "  " & Format((BETicketRecaudacion.IMPORTE), "n").PadLeft(tamano_importe))
            librillo.WriteLine((StrDup(8, "=")).PadLeft(tamano_razon_social))
            librillo.WriteLine(StrDup(tamano_razon_social, " "))
            librillo.WriteLine(StrDup(tamano_razon_social, "="))
            librillo.WriteLine(Centrar_Impresion("EAN : 2012196621950", tamano_ruc))
            librillo.WriteLine(StrDup(tamano_razon_social, "="))
            librillo.WriteLine(Centrar_Impresion("Este documento NO ES UN", tamano_ruc))
            librillo.WriteLine(Centrar_Impresion("COMPROBANTE DE PAGO, por lo tanto no", tamano_ruc))
            librillo.WriteLine(Centrar_Impresion("tiene validez tributaria", tamano_ruc))

            librillo.WriteLine(StrDup(tamano_razon_social, "="))
            ' The writer is closed before printing so the file is complete on disk when
            ' ImprimirTicket reads it.
            librillo.Close()
            Dim bl As New TelviZo.BusinessLogic.ImpresionTicket_BL
            bl.ImprimirTicket(archivo, BETicketRecaudacion.EAN, CStr(1))
        Catch ex As Exception
            ' On any error the file handle is released and the message is shown; the ticket is not
            ' printed.
            If librillo IsNot Nothing Then librillo.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Recomputes the derived columns for the first row matching both product code and sequence,
    ''' then stops. Every row in Tabla needs the columns used here, including "Ok", "flag_inafecto"
    ''' and "stock_fecha".
    ''' </summary>
    Sub Actualizar(ByVal codigo_producto As String, ByVal secuencia As String)
        Dim dt As DataRow
        Dim importe_total_temporal As Decimal
        For Each dt In Tabla.Rows
            If dt.Item("codigo_producto") = codigo_producto And dt.Item("secuencia") = secuencia Then

                ' "Ok" is set only when the matched row's product equals the product in the grid's
                ' focused row.
                If dt.Item("codigo_producto") = GridView2.GetFocusedRowCellValue("codigo_producto") Then
                    dt.Item("Ok") = True
                End If

                Dim IsGeneralDscto As Boolean = ConfigurationManager.AppSettings("redondea_igv_pos") = "S"

                If IsGeneralDscto Then
                    ' For example, quantity 2, price 10 and a 10 percent discount give 2 × 9 = 18.
                    ' In rounded mode Math.Round uses banker's rounding to a whole number.
                    dt.Item("importe_subtotal") = Math.Round(dt.Item("cantidad") * (dt.Item("precio_unitario") - (((dt.Item("porc_descuento") / 100) * dt.Item("precio_unitario")))))
                Else
                    dt.Item("importe_subtotal") = (dt.Item("cantidad") * (dt.Item("precio_unitario") - (((dt.Item("porc_descuento") / 100) * dt.Item("precio_unitario")))))
                End If


                ' Tax-exempt lines carry their whole subtotal as non-taxable, with no tax and no
                ' taxable base.
                If dt.Item("flag_inafecto") = "S" Then
                    dt.Item("importe_impuesto") = 0.00
                    dt.Item("total_afecto") = 0.00
                    dt.Item("total_inafecto") = dt.Item("importe_subtotal")
                Else
                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        ' The tax is extracted from a tax-inclusive subtotal. With a subtotal of
                        ' 18 and IGV 18, the tax is 18 - 18/1.18 ≈ 2.75, which becomes 3 in
                        ' rounded mode.
                        dt.Item("importe_impuesto") = Math.Round(dt.Item("importe_subtotal") - (dt.Item("importe_subtotal") / (1 + (IGV / 100))))
                    Else
                        dt.Item("importe_impuesto") = dt.Item("importe_subtotal") - (dt.Item("importe_subtotal") / (1 + (IGV / 100)))
                    End If

                    ' The document-level discount from txtDscto applies only to the taxable base,
                    ' not to importe_total. With a discount of 0 and a subtotal of 18, the base is
                    ' 18/1.18 ≈ 15.25, which becomes 15 in rounded mode.
                    importe_total_temporal = CDec(dt.Item("importe_subtotal") - ((txtDscto.EditValue / 100) * dt.Item("importe_subtotal")))
                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        dt.Item("total_afecto") = Math.Round((importe_total_temporal) / (1 + (IGV / 100)))
                    Else
                        dt.Item("total_afecto") = (importe_total_temporal) / (1 + (IGV / 100))
                    End If
                    dt.Item("total_inafecto") = 0.00
                End If
                dt.Item("importe_total") = dt.Item("importe_subtotal")
                ' Stock shown for the row is the stock at the document date plus the quantity
                ' being returned.
                dt.Item("stock") = dt.Item("stock_fecha") + dt.Item("cantidad")

                Exit For
            End If


        Next

    End Sub
End Class
