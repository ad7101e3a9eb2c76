' Applies the customer held in busGeneral to the open retail sale. It copies the customer's first
' row into the Aux_ fields, works out a preferential discount either by brand or by category, and
' checks the stored birthday to offer a birthday discount and load birthday promotions. It also
' marks ticket-limited global promotions as usable or not, and recomputes every sale line through
' Actualizar. Finally it rebuilds the global-discount combo, re-sorts the lines for PromocionesMxN
' and rebinds the grid. busGeneral.Tabla must hold at least one row, since row 0 is read without a
' check.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.Utils
Imports Reportes.win
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports System.Configuration

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaracion de Variables"

#End Region

    ''' <summary>
    ''' Discount tables and flags from any earlier customer are reset at the start, so nothing from
    ''' a previous customer carries into this sale.
    ''' </summary>
    Sub Bus_Cliente()

        ' Stays True unless a DNI-bound global discount has reached its ticket cap or its end
        ' date; when False, the convenio selection is reset further down.
        EstadoCantidadMaximaTicket = True

        ' Cleared here and refilled only from this customer's data; TBDsctoGlobalCumpleanio gets
        ' rows again only if birthday promotions apply.
        tmpTBDsctoGlobal.Clear()
        TBDsctoGlobal.Clear()

        TablaGlobal.Clear()
        TablaGlobalConvenio.Clear()


        TBDsctoGlobalCumpleanio.Clear()


        estadoDsctGlobal = True
        estadoDsctGlobalConvenios = True

        Aux_Codigo = busGeneral.Codigo
        Aux_Desc = busGeneral.Tabla.Rows(0)("persona")
        Aux_Identidad = busGeneral.Tabla.Rows(0)("numero_identidad")
        Aux_Tipo_Identidad = busGeneral.Tabla.Rows(0)("tipo_identidad")
        Aux_Telefono = busGeneral.Tabla.Rows(0)("telefono")
        Aux_Direccion = busGeneral.Tabla.Rows(0)("direccion")
        Aux_EMail = busGeneral.Tabla.Rows(0)("email1")

        Aux_Tipo_Identidad_SUNAT = busGeneral.Tabla.Rows(0)("codigo_sunat")

        ' The panel caption joins the name with the raw stored birthday text, so a value of "0512"
        ' shows as "Name - 0512".
        DockPanel2.Text = Aux_Desc + " - " & busGeneral.Tabla.Rows(0)("cumpleanio")

        Tabla = TablaAgrupada

        TBExcepcionDescuentos = BLDsctoPreferenciales.traerDesctosPorCategoria(busGeneral.Codigo)

        Dim objMotor As New MotorPromociones_BL
        ' These promotion items carry ticket counts for this customer at the configured company
        ' and branch; their ESTADO flags are set further down.
        CantidadTickes = objMotor.TraerCantidadTickets(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"), busGeneral.Codigo)

        porcentaje_dscto_preferencial = 0
        TBDsctoCat = New DataTable

        BEDstosPreferenciales = BLDsctoPreferenciales.traerPorID(busGeneral.Codigo)

        ' With flag_por_tienda "S", the discount depends on the configured brand. A matching row
        ' with a nonzero porc_descuento sets the percentage directly, while a null or zero
        ' percentage loads per-category discounts into TBDsctoCat instead. Otherwise the
        ' customer's flat percentage applies. EstadoDescuentoPreferencial is False on the brand
        ' path and True on the flat path.
        If BEDstosPreferenciales.flag_por_tienda = "S" Then
            Dim TBDsctosMarca As New DataTable
            TBDsctosMarca = BLDsctoPreferenciales.traerDesctosPorMarca(busGeneral.Codigo)

            Dim fila_dscto_marca As DataRow

            EstadoDescuentoPreferencial = False
            Dim cod_marca_cliente As Integer = 0
            cod_marca_cliente = ConfigurationManager.AppSettings("codigo_marca")
            ' The brand filter compares codigo_marca as text; if several rows match, the last
            ' nonzero percentage wins.
            Dim rows_dscto_marca As DataRow() = TBDsctosMarca.Select("codigo_marca='" & cod_marca_cliente & "'")
            For Each fila_dscto_marca In rows_dscto_marca
                If IsDBNull(fila_dscto_marca("porc_descuento")) OrElse fila_dscto_marca("porc_descuento") = 0 Then
                    TBDsctoCat = BLDsctoPreferenciales.traerDesctosPorMarcaPorCategoria(busGeneral.Codigo, cod_marca_cliente)
                Else
                    porcentaje_dscto_preferencial = fila_dscto_marca("porc_descuento")
                End If
            Next

        Else
            porcentaje_dscto_preferencial = BEDstosPreferenciales.porc_descuento
            EstadoDescuentoPreferencial = True
        End If

        ' The notice appears when there is either a percentage or category discounts, and both
        ' branches show the same message text.
        If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
            Dim frm As New MensajeSimple
            frm.Titulo = "ENHORABUENA!"

            If porcentaje_dscto_preferencial > 0 Then
                frm.Mensaje = "Ud. tiene un descuento preferencial, sin embargo, se seleccionará el descuento que más le convenga"
            Else
                Dim Categoria As String
                Dim fila_por_cat As DataRow
                For Each fila_por_cat In TBDsctoCat.Rows
                    Categoria += fila_por_cat("categoria") & "(" & fila_por_cat("porc_descuento_categoria") & "%) "
                Next
                frm.Mensaje = "Ud. tiene un descuento preferencial, sin embargo, se seleccionará el descuento que más le convenga"
            End If
            frm.ShowDialog()

        End If


        Dim dia As String

        Dim banderaDNI As Boolean = False

        ' The birthday is handled as day-month text: the first two characters are the day and the
        ' next two the month. A null, "000", "0000" or empty value, or any value of three
        ' characters or fewer, counts as missing. A missing value leaves dia empty, which turns
        ' off the greeting, the birthday discount and the birthday promotion lookup.
        If IsDBNull(busGeneral.Tabla.Rows(0)("cumpleanio")) OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = "000" OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = "0000" OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = Nothing OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = "" OrElse busGeneral.Tabla.Rows(0)("cumpleanio").ToString.Length <= 3 Then

            dia = "01/01/1900"
            dia = ""

            VALIDANDOCUMPLEANIOS = dia

            ' Only customers with identity type "02" get a warning to check the birthday against
            ' their document and then enter it again.
            If Aux_Tipo_Identidad = "02" Then

                Dim Msg As New MensajeSimple
                Dim msg_dsctoxcumple As String = ""
                Dim TBDsctoxOnomastico As New DataTable

                Msg.Titulo = "FECHA DE CUMPLEAÑOS INCORRECTA"
                Msg.Mensaje = "La Fecha de Cumpleaños del Cliente es INCORRECTA, Verifique con el DNI del Cliente y Comuniquese con HELPDESK para Actualizar la informacón." & vbNewLine & vbNewLine & "Luego vuelva a ingresar el DNI del Cliente."
                Msg.ShowDialog()

            End If
        Else

            ' A stored value of "0512" becomes "05/12/" followed by the current year. The string
            ' is later parsed with CDate, so this day/month order must match the current culture.
            dia = busGeneral.Tabla.Rows(0)("cumpleanio").ToString.Substring(0, 2) + "/" + busGeneral.Tabla.Rows(0)("cumpleanio").ToString.Substring(2, 2) + "/" + Now.Year.ToString

            ' A 29 February birthday is moved to the 28th in non-leap years, so the date built
            ' here stays valid when CDate parses it.
            If dia.Substring(0, 5) = "29/02" AndAlso Not Date.IsLeapYear(Now.Year) Then
                dia = "28/02/" + Now.Year.ToString
            End If


            VALIDANDOCUMPLEANIOS = dia
        End If

        If banderaDNI = False Then
            If ConfigurationManager.AppSettings("flag_saludo_onomastico_pos") = "S" And dia <> "" Then
                ' The greeting appears only when the two-digit day and month equal today's.
                If dia.Substring(0, 5) = Now.Day.ToString("00") + "/" + Now.Month.ToString("00") Then
                    Dim f As New Onomastico
                    f.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")

                    f.ShowDialog()

                End If
                ' The birthday discount is offered only when the configured porc_onomastico
                ' exceeds the current preferential percentage and the birthday month equals the
                ' current month, so any day in that month qualifies. If the customer accepts, that
                ' percentage replaces the preferential one and flag_onomastico is set.
                If porcentaje_dscto_preferencial < ConfigurationManager.AppSettings("porc_onomastico") Then
                    If dia <> "" Then
                        If Val(dia.Substring(3, 2)) = Val(Month(Now)) Then
                            Dim cumple As New Mensaje_Confirmacion
                            cumple.Titulo = "Descuento por Cumpleaños"
                            cumple.Mensaje = "¿El cliente desea aplicar el descuento por cumpleaños?"
                            cumple.ShowDialog()
                            If cumple.Respuesta = True Then
                                porcentaje_dscto_preferencial = ConfigurationManager.AppSettings("porc_onomastico")
                                flag_onomastico = True
                                Dim f1 As New MensajeSimple
                                f1.Titulo = "ENHORABUENA!"
                                f1.Mensaje = "El Cliente tiene un descuento por cumpleaños de " & porcentaje_dscto_preferencial & "%"
                                f1.ShowDialog()
                                AlertControl1.Show(Me, "EN HORA BUENA!", "Cliente tiene un descuento por cumpleaños de " & porcentaje_dscto_preferencial & "%", "", My.Resources.accept)
                            End If
                        End If
                    End If
                End If
            End If
        End If

        If dia <> "" Then
            Dim TraerOnomastico As Boolean = True
            Dim objon As New MotorPromociones_BL
            ' Birthday promotions are looked up for the birthday as it falls in the current year.
            PromocionesOnomastico = objon.TraerPromocionesDelOnomastico(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"), CDate(dia).Date, busGeneral.Codigo, ConfigurationManager.AppSettings("codigo_marca"))
            For Each item As MotorPromociones_BE In PromocionesOnomastico

                ' A birthday promotion whose used tickets have reached its nonzero maximum is
                ' disabled. The message lists every earlier ticket from TraerDetalleCumpleanios.
                ' Any one exhausted promotion sets TraerOnomastico False, which stops all birthday
                ' rows from being added below.
                If item.TIPO_PROMOCION = "Onomástico" AndAlso item.CANTIDAD_TICKET_MAXIMO > 0 AndAlso item.CANTIDAD_TICKET >= item.CANTIDAD_TICKET_MAXIMO Then

                    Dim frm As New MensajeSimple
                    Dim msg As String = ""
                    Dim dtDetalleTickest As New DataTable

                    frm.Titulo = "DESCUENTO NO APLICABLE"

                    ' The wording switches between "veces" and "vez" depending on whether the
                    ' count is above one.
                    If item.CANTIDAD_TICKET > 1 Then
                        msg = "La promoción de descuento: " & item.GLOSA & ", ya fue utilizada " & item.CANTIDAD_TICKET & " veces." & vbNewLine & vbNewLine

                    Else
                        msg = "La promoción de descuento: " & item.GLOSA & ", ya fue utilizada " & item.CANTIDAD_TICKET & " vez." & vbNewLine & vbNewLine

                    End If

                    dtDetalleTickest = objon.TraerDetalleCumpleanios(busGeneral.Codigo, item.IDMOTOR)

                    For Each Row As DataRow In dtDetalleTickest.Rows
                        msg = msg & Row("FECHA_CREACION") & " - " & Row("SUCURSAL") & " - " & Row("NUMERO_DOCUMENTO") & vbNewLine
                    Next

                    frm.Mensaje = msg
                    frm.ShowDialog()

                    item.ESTADO = False
                    TraerOnomastico = False

                Else
                    item.ESTADO = True
                End If

            Next

            ' A DNI-bound global discount is disabled when its cap is reached. Items that are
            ' still active and carry a real end date are also disabled once it is past 23:59 on
            ' that date; items with the placeholder end date skip this expiry check.
            For Each item As MotorPromociones_BE In CantidadTickes

                If item.TIPO_PROMOCION = "Descuento Global" AndAlso item.CANTIDAD_TICKET_MAXIMO > 0 AndAlso item.CANTIDAD_TICKET >= item.CANTIDAD_TICKET_MAXIMO And item.PARAMETROS.FLAG_DNI = "S" Then
                    Dim f As New MensajeSimple
                    item.ESTADO = False
                    EstadoCantidadMaximaTicket = False
                Else
                    item.ESTADO = True
                End If

                If item.FECHA_FIN <> CDate("01/01/1900") AndAlso item.ESTADO = True Then
                    If item.TIPO_PROMOCION = "Descuento Global" AndAlso item.CANTIDAD_TICKET_MAXIMO > 0 And item.PARAMETROS.FLAG_DNI = "S" And DateTime.Now > item.FECHA_FIN.Date.AddHours(23).AddMinutes(59) Then
                        item.ESTADO = False
                        EstadoCantidadMaximaTicket = False
                    Else
                        item.ESTADO = True
                    End If
                End If

            Next

            ' With no birthday promotions, the discount inputs are zeroed and every line is
            ' recalculated. Otherwise each promotion adds one row at its PORC_DESCUENTO_MINIMO,
            ' and all lines are recalculated after each row, so two promotions recompute every
            ' line twice.
            If TraerOnomastico = True Then
                If PromocionesOnomastico.Count = 0 Then
                    txtDsctoPrecio.EditValue = 0.0
                    txtDsctoPorc.EditValue = 0.0

                    For Each rows As DataRow In Tabla.Rows
                        Actualizar(rows("codigo_producto"))
                    Next


                End If

                For Each Tickes As MotorPromociones_BE In PromocionesOnomastico
                    txtDsctoPrecio.EditValue = 0.0
                    txtDsctoPorc.EditValue = 0.0
                    Dim nuevo As DataRow
                    nuevo = TBDsctoGlobalCumpleanio.NewRow
                    nuevo("idmotor") = Tickes.IDMOTOR
                    nuevo("TipoDescuento") = "DESCUENTO x ONOMASTICO"
                    nuevo("IDPERSONA") = busGeneral.Codigo
                    nuevo("Descuento") = Tickes.PORC_DESCUENTO_MINIMO
                    nuevo("importe_descuento") = 0.0
                    TBDsctoGlobalCumpleanio.Rows.Add(nuevo)

                    For Each rows As DataRow In Tabla.Rows
                        Actualizar(rows("codigo_producto"))
                    Next

                Next

            Else
                For Each rows As DataRow In Tabla.Rows
                    Actualizar(rows("codigo_producto"))
                Next

            End If
        Else
            ' With no usable birthday, only the ticket-cap check runs, with no expiry check, and
            ' PromocionesOnomastico is cleared.
            For Each item As MotorPromociones_BE In CantidadTickes

                If item.TIPO_PROMOCION = "Descuento Global" AndAlso item.CANTIDAD_TICKET_MAXIMO > 0 AndAlso item.CANTIDAD_TICKET >= item.CANTIDAD_TICKET_MAXIMO And item.PARAMETROS.FLAG_DNI = "S" Then
                    item.ESTADO = False
                    EstadoCantidadMaximaTicket = False
                Else
                    item.ESTADO = True
                End If


            Next
            PromocionesOnomastico = Nothing
            txtDsctoPrecio.EditValue = 0.0
            txtDsctoPorc.EditValue = 0.0


            For Each rows As DataRow In Tabla.Rows
                Actualizar(rows("codigo_producto"))
            Next

        End If


        If Aux_Codigo = "79637" Then
            cbConvenios.EditValue = 0
        End If

        ' A capped or expired DNI-bound global discount also clears the convenio choice.
        If EstadoCantidadMaximaTicket = False Then
            cbConvenios.EditValue = 0
        End If

        ' TablaGlobal starts as a copy of the convenio table, so it keeps the same columns and
        ' convenio rows. An idmotor 0 placeholder row is then added, followed by the global
        ' discounts.
        TablaGlobal = TablaGlobalConvenio.Copy

        Dim nuevefFc As DataRow
        nuevefFc = TablaGlobal.NewRow
        nuevefFc("idmotor") = 0
        nuevefFc("TipoDescuento") = "[-------SELECCIONAR DESCUENTO GLOBAL-------]"
        nuevefFc("IDPERSONA") = 0
        nuevefFc("Descuento") = 0
        nuevefFc("importe_descuento") = 0.0
        nuevefFc("codigo_vale_generico") = ""
        TablaGlobal.Rows.Add(nuevefFc)

        For Each Fila_Descuento As DataRow In TBDsctoGlobal.Rows
            Dim nuevefc As DataRow
            nuevefc = TablaGlobal.NewRow
            nuevefc("idmotor") = Fila_Descuento("idmotor")
            nuevefc("TipoDescuento") = Fila_Descuento("TipoDescuento")
            nuevefc("IDPERSONA") = Fila_Descuento("IDPERSONA")
            nuevefc("Descuento") = Fila_Descuento("Descuento")
            nuevefc("importe_descuento") = Fila_Descuento("importe_descuento")
            nuevefc("codigo_vale_generico") = Fila_Descuento("codigo_vale_generico")
            TablaGlobal.Rows.Add(nuevefc)
        Next


        ' Sorting by idmotor puts the placeholder row (0) first. ToTable with distinct True then
        ' drops rows that are identical in all six columns, so a discount found in both source
        ' tables appears only once. EditValue "0" selects the placeholder.
        TablaGlobal = SortedDataTable(TablaGlobal, "idmotor asc")

        Dim dv As New DataView(TablaGlobal)
        TablaGlobal = dv.ToTable(True, "idmotor", "TipoDescuento", "IDPERSONA", "Descuento", "importe_descuento", "codigo_vale_generico")
        cbDescuentosGlobales.Properties.DataSource = TablaGlobal
        cbDescuentosGlobales.EditValue = "0"


        ' When paying with "V", the first promotion option is forced and the discount and convenio
        ' combos are reset and hidden.
        If rgPagaCon.EditValue = "V" Then
            Me.RadioGroupPromociones.SelectedIndex = 0
            Me.RadioGroupPromociones.Enabled = False
            Me.cbDescuentosGlobales.EditValue = 0
            Me.cbDescuentosGlobales.Visible = False
            Me.cbConvenios.EditValue = 0
            Me.cbConvenios.Visible = False
        End If


        ' The lines are ordered by unit price, highest first, before PromocionesMxN runs, and
        ' TablaAgrupada then points at this sorted table.
        Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
        TablaAgrupada = Tabla

        PromocionesMxN()

        GridControl1.DataSource = Tabla
        GridView2.RefreshData()
        GridView2.BestFitColumns()

        ' The customer's loyalty card and its points balance, with which the sale can be paid in part.
        buscarTarjetaPuntosCliente()

        Validar_Panel_Producto(False, 0)
    End Sub

End Class
