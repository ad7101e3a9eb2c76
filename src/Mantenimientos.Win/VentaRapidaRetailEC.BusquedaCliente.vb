' Loads the customer found by busGeneral (first row of its Tabla) into the quick-sale form and
' rebuilds every customer-dependent discount. It clears the previous customer's discount tables
' and flags, then reads preferential discounts and ticket-limited promotions. It also checks the
' stored birthday, which can lead to a birthday discount prompt and to loading birthday
' promotions. Each sale line in Tabla is passed to Actualizar, possibly several times, before the
' global-discount combo is rebuilt from TablaGlobalConvenio and TBDsctoGlobal behind a placeholder
' entry. Finally the lines are sorted by unit price, MxN promotions run and the grid is refreshed.
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic.MotorPromociones_BL
Imports TelviZo.BusinessEntities.MotorPromociones_BE
Imports System.Configuration
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient


Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Expects busGeneral.Tabla to hold at least one row, since Rows(0) is read throughout without
    ''' a check.
    ''' </summary>
    Sub Bus_Cliente()

        ' Starts True; only the ticket-limit checks below set it False, and that later resets
        ' cbConvenios to 0.
        EstadoCantidadMaximaTicket = True
        ' Clearing these tables keeps a previous customer's global, convenio and birthday
        ' discounts from carrying over; TBDsctoGlobalCumpleanio is refilled further down.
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

        lblNombreCliente.Text = Aux_Desc + " - " & busGeneral.Tabla.Rows(0)("cumpleanio")
        ' Tabla now refers to the grouped sale lines, so the Actualizar calls below act on them;
        ' the sorted result is written back to TablaAgrupada at the end.
        Tabla = TablaAgrupada

        TBExcepcionDescuentos = BLDsctoPreferenciales.traerDesctosPorCategoria(busGeneral.Codigo)

        Dim MotorPromocionesDAO = New MotorPromociones_BL()
        ' The ticket counts loaded here are checked against each promotion's maximum in both
        ' branches of the birthday test.
        CantidadTickes = MotorPromocionesDAO.TraerCantidadTickets(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"), busGeneral.Codigo)

        Dim aux_stock As String
        porcentaje_dscto_preferencial = 0
        ' A fresh empty table keeps TBDsctoCat.Rows.Count at 0 unless the per-store branch loads
        ' category discounts.
        TBDsctoCat = New DataTable()
        BEDstosPreferenciales = BLDsctoPreferenciales.traerPorID(busGeneral.Codigo)

        ' With "S", only brand rows whose codigo_marca matches the app setting count: a null or
        ' zero porc_descuento loads per-category discounts, otherwise that percentage is used, and
        ' the last matching row wins.
        If BEDstosPreferenciales.flag_por_tienda = "S" Then

            Dim tbDsctoMarca As New DataTable()
            tbDsctoMarca = BLDsctoPreferenciales.traerDesctosPorMarca(busGeneral.Codigo)
            EstadoDescuentoPreferencial = False

            Dim codigo_marca As Integer = 0
            codigo_marca = ConfigurationManager.AppSettings("codigo_marca")

            For Each drDsctoMarca As DataRow In tbDsctoMarca.Select("codigo_marca='" & codigo_marca & "'")
                If (IsDBNull(drDsctoMarca("porc_descuento"))) OrElse (drDsctoMarca("porc_descuento") = 0) Then

                    TBDsctoCat = BLDsctoPreferenciales.traerDesctosPorMarcaPorCategoria(busGeneral.Codigo, codigo_marca)
                Else

                    porcentaje_dscto_preferencial = drDsctoMarca("porc_descuento")
                End If
            Next
        Else
            porcentaje_dscto_preferencial = BEDstosPreferenciales.porc_descuento
            EstadoDescuentoPreferencial = True
        End If

        ' The dialog appears when either a flat percentage or category discounts exist; both cases
        ' show the same text.
        If porcentaje_dscto_preferencial > 0 OrElse TBDsctoCat.Rows.Count > 0 Then
            Dim mensajesimple = New MensajeSimple()
            mensajesimple.Titulo = "ENHORABUENA!"
            If (porcentaje_dscto_preferencial > 0) Then
                mensajesimple.Mensaje = "Ud. tiene un descuento preferencial, sin embargo, se seleccionará el descuento que más le convenga"
            Else
                For Each fila_dscto As DataRow In TBDsctoCat.Rows
                    aux_stock += fila_dscto("categoria") & "(" & fila_dscto("porc_descuento_categoria") & "%) "
                Next
                mensajesimple.Mensaje = "Ud. tiene un descuento preferencial, sin embargo, se seleccionará el descuento que más le convenga"
            End If
            mensajesimple.ShowDialog()
        End If

        Dim flag_incentivo As Boolean = False

        Dim fecha_nacimiento As String

        ' A usable cumpleanio needs more than three characters, read as ddMM in its first four;
        ' null, empty, "000" and "0000" are treated as missing.
        If IsDBNull(busGeneral.Tabla.Rows(0)("cumpleanio")) OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = "000" OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = "0000" OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = Nothing OrElse busGeneral.Tabla.Rows(0)("cumpleanio") = "" OrElse busGeneral.Tabla.Rows(0)("cumpleanio").ToString().Length <= 3 Then

            fecha_nacimiento = "01/01/1900"
            ' An empty fecha_nacimiento is what the checks further down test for, so every
            ' birthday step is skipped for this customer.
            fecha_nacimiento = ""

            VALIDANDOCUMPLEANIOS = fecha_nacimiento
            ' The warning is shown only when tipo_identidad is "02"; other identity types pass
            ' silently.
            If Aux_Tipo_Identidad = "02" Then

                Dim mensajesimple = New MensajeSimple()
                Dim cumple_dni As String = ""
                Dim tbValidacion As New DataTable()

                mensajesimple.Titulo = "FECHA DE CUMPLEAÑOS INCORRECTA"

                mensajesimple.Mensaje = "La Fecha de Cumpleaños del Cliente es INCORRECTA, Verifique con el DNI del Cliente y Comuniquese con HELPDESK para Actualizar la informacón." & vbCrLf & vbCrLf & "Luego vuelva a ingresar el DNI del Cliente."
                mensajesimple.ShowDialog()
            End If

        Else
            ' Builds day/month/current year, e.g. "1503" becomes "15/03/" followed by the current
            ' year.
            fecha_nacimiento = busGeneral.Tabla.Rows(0)("cumpleanio").ToString().Substring(0, 2) + "/" + busGeneral.Tabla.Rows(0)("cumpleanio").ToString().Substring(2, 2) + "/" + Now.Year.ToString()
            ' A 29 February birthday becomes 28 February in non-leap years so that the CDate parse
            ' further down gets a real date.
            If (fecha_nacimiento = "29/02/" + Now.Year.ToString() And Not Date.IsLeapYear(Now.Year)) Then
                fecha_nacimiento = "28/02/" + Now.Year.ToString()

            End If


            VALIDANDOCUMPLEANIOS = fecha_nacimiento

        End If

        If Not flag_incentivo Then
            Dim flagSaludoOnomastico As Boolean
            ' The greeting and discount prompt need the setting to be "S" and a valid birthday.
            flagSaludoOnomastico = ConfigurationManager.AppSettings("flag_saludo_onomastico_pos") = "S" And fecha_nacimiento <> ""
            If flagSaludoOnomastico Then

                ' The "dd/MM" prefix is compared with today's date, so the greeting form opens
                ' only on the birthday itself.
                If fecha_nacimiento.Substring(0, 5) = Now.Day.ToString("00") + "/" + Now.Month.ToString("00") Then
                    Dim fr_Onomastico As New Onomastico

                    fr_Onomastico.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")

                    fr_Onomastico.ShowDialog()

                End If

                ' The birthday discount is offered only when it beats the current preferential
                ' percentage, e.g. 5 against a porc_onomastico of 10.
                If Convert.ToDouble(porcentaje_dscto_preferencial) < CDbl(ConfigurationManager.AppSettings("porc_onomastico")) Then

                    If fecha_nacimiento <> "" Then

                        ' Only the month is compared, so the prompt appears on any day of the
                        ' birthday month, not just the birthday.
                        If Val(fecha_nacimiento.Substring(3, 2)) = Val(Month(Now)) Then

                            Dim mensaje As New Mensaje_Confirmacion
                            mensaje.Titulo = "Descuento por Cumpleaños"
                            mensaje.Mensaje = "¿El cliente desea aplicar el descuento por cumpleaños?"
                            mensaje.ShowDialog()

                            If mensaje.Respuesta = True Then

                                ' Accepting replaces the preferential percentage with the
                                ' configured birthday percentage and sets flag_onomastico.
                                porcentaje_dscto_preferencial = ConfigurationManager.AppSettings("porc_onomastico")
                                flag_onomastico = True
                                Dim enhorabuena = New MensajeSimple()
                                enhorabuena.Titulo = "ENHORABUENA!"
                                enhorabuena.Mensaje = "El Cliente tiene un descuento por cumpleaños de " & porcentaje_dscto_preferencial & "%"

                                enhorabuena.ShowDialog()

                                AlertControl1.Show(Me, "EN HORA BUENA!", "Cliente tiene un descuento por cumpleaños de " & porcentaje_dscto_preferencial & "%", "",
                                                   My.Resources.accept)
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' With a valid birthday the birthday promotions are fetched; otherwise the else branch
        ' only applies ticket limits.
        If fecha_nacimiento <> "" Then
            Dim EstadoPromocion As Boolean = True

            Dim MotorPromocionesDAO1 = New MotorPromociones_BL()
            ' CDate parses the "dd/MM/yyyy" text under the current culture.
            PromocionesOnomastico = MotorPromocionesDAO1.TraerPromocionesDelOnomastico(ConfigurationManager.AppSettings("idempresa"), ConfigurationManager.AppSettings("idsucursal"), CDate(fecha_nacimiento).Date, busGeneral.Codigo, ConfigurationManager.AppSettings("codigo_marca"))
            For Each promocion As MotorPromociones_BE In PromocionesOnomastico
                ' A birthday promotion whose used tickets reached a positive maximum (e.g. maximum
                ' 1, used 1) is marked inactive, and EstadoPromocion then blocks every birthday
                ' promotion.
                If ((promocion.TIPO_PROMOCION = "Onomástico") AndAlso (promocion.CANTIDAD_TICKET_MAXIMO > 0) AndAlso (promocion.CANTIDAD_TICKET >= promocion.CANTIDAD_TICKET_MAXIMO)) Then
                    Dim mensajesimple = New MensajeSimple()
                    Dim mensaje As String = ""
                    Dim DatTabla As New DataTable()
                    mensajesimple.Titulo = "DESCUENTO NO APLICABLE"

                    ' Chooses "veces" or "vez" by the usage count; the loop below appends one line
                    ' per earlier use.
                    If promocion.CANTIDAD_TICKET > 1 Then
                        mensaje = "La promoción de descuento: " + promocion.GLOSA + ", ya fue utilizada " + CType(promocion.CANTIDAD_TICKET, String) + " veces." & vbCrLf & vbCrLf
                    Else
                        mensaje = "La promoción de descuento: " + promocion.GLOSA + ", ya fue utilizada " + CType(promocion.CANTIDAD_TICKET, String) + " vez." & vbCrLf & vbCrLf

                    End If


                    DatTabla = MotorPromocionesDAO1.TraerDetalleCumpleanios(busGeneral.Codigo, promocion.IDMOTOR)

                    For Each fila As DataRow In DatTabla.Rows
                        mensaje = mensaje & fila("FECHA_CREACION") & " - " & fila("SUCURSAL") & " - " & fila("NUMERO_DOCUMENTO") & vbCrLf
                    Next
                    mensajesimple.Mensaje = mensaje
                    mensajesimple.ShowDialog()

                    promocion.ESTADO = False
                    EstadoPromocion = False
                Else
                    promocion.ESTADO = True
                End If
            Next

            '//VERIFICACION DE MAXIMO TIKETS
            For Each promocion As MotorPromociones_BE In CantidadTickes

                ' A "Descuento Global" promotion tied to the customer's ID (FLAG_DNI "S") that
                ' reached its ticket maximum becomes inactive.
                If ((promocion.TIPO_PROMOCION = "Descuento Global" AndAlso promocion.CANTIDAD_TICKET_MAXIMO > 0 AndAlso promocion.CANTIDAD_TICKET >= promocion.CANTIDAD_TICKET_MAXIMO) And promocion.PARAMETROS.FLAG_DNI = "S") Then
                    Dim mensajesimple = New MensajeSimple()
                    promocion.ESTADO = False
                    EstadoCantidadMaximaTicket = False
                Else
                    promocion.ESTADO = True
                End If

                ' Promotions still active with a real end date expire on that end day after
                ' 23:59:00; "01/01/1900" marks no end date.
                If (promocion.ESTADO AndAlso promocion.FECHA_FIN <> "01/01/1900") Then
                    If ((promocion.TIPO_PROMOCION = "Descuento Global" AndAlso promocion.CANTIDAD_TICKET_MAXIMO > 0) And (promocion.PARAMETROS.FLAG_DNI = "S") And (Date.Now > promocion.FECHA_FIN.Date.AddHours(23).AddMinutes(59))) Then
                        promocion.ESTADO = False
                        EstadoCantidadMaximaTicket = False
                    Else
                        promocion.ESTADO = True
                    End If
                End If

            Next


            ' When no birthday promotion was blocked, each one adds a row to
            ' TBDsctoGlobalCumpleanio with its minimum percentage and passes every line to
            ' Actualizar again, so two promotions mean two passes.
            If EstadoPromocion = True Then
                ' No birthday promotions returned: discount fields are zeroed and each line goes
                ' through Actualizar once.
                If PromocionesOnomastico.Count = 0 Then
                    txtDsctoPrecio.EditValue = 0.0
                    txtDsctoPorc.EditValue = 0.0
                    For Each dr As DataRow In Tabla.Rows
                        Actualizar(dr("codigo_producto"))
                    Next
                End If

                For Each promo As MotorPromociones_BE In PromocionesOnomastico
                    txtDsctoPrecio.EditValue = 0.0
                    txtDsctoPorc.EditValue = 0.0

                    Dim row As DataRow
                    row = TBDsctoGlobalCumpleanio.NewRow
                    row.Item("idmotor") = promo.IDMOTOR
                    row.Item("TipoDescuento") = "DESCUENTO x ONOMASTICO"
                    row.Item("IDPERSONA") = busGeneral.Codigo
                    row.Item("Descuento") = promo.PORC_DESCUENTO_MINIMO
                    row.Item("importe_descuento") = 0.0

                    TBDsctoGlobalCumpleanio.Rows.Add(row)
                    For Each dr As DataRow In Tabla.Rows
                        Actualizar(dr("codigo_producto"))
                    Next
                Next

            Else


                ' A blocked birthday promotion adds no birthday rows; the lines are still passed
                ' to Actualizar.
                For Each dr As DataRow In Tabla.Rows
                    Actualizar(dr("codigo_producto"))
                Next

            End If
        Else

            ' Same ticket-limit rule as the valid-birthday branch, without the end-date check.
            For Each promocion As MotorPromociones_BE In CantidadTickes
                If ((promocion.TIPO_PROMOCION = "Descuento Global" AndAlso promocion.CANTIDAD_TICKET_MAXIMO > 0 AndAlso promocion.CANTIDAD_TICKET >= promocion.CANTIDAD_TICKET_MAXIMO) And promocion.PARAMETROS.FLAG_DNI = "S") Then
                    promocion.ESTADO = False
                    EstadoCantidadMaximaTicket = False
                Else
                    promocion.ESTADO = True
                End If

            Next

            ' Cleared so a previous customer's birthday promotions are never kept when this
            ' birthday is missing.
            PromocionesOnomastico = Nothing

            txtDsctoPrecio.EditValue = 0.0
            txtDsctoPorc.EditValue = 0.0
            For Each dr As DataRow In Tabla.Rows
                Actualizar(dr("codigo_producto"))
            Next
        End If

        ' Customer code "79637" gets the convenio selection reset to 0, as when a ticket limit was
        ' reached.
        If Aux_Codigo = "79637" Then
            cbConvenios.EditValue = 0
        End If

        If EstadoCantidadMaximaTicket = False Then
            cbConvenios.EditValue = 0
        End If

        ' Working on a copy lets rows be added without changing TablaGlobalConvenio.
        TablaGlobal = TablaGlobalConvenio.Copy

        Dim row1 As DataRow
        ' The placeholder has idmotor 0, matching the EditValue "0" set below, so it is the
        ' combo's initial selection.
        row1 = TablaGlobal.NewRow
        row1.Item("idmotor") = 0
        row1.Item("TipoDescuento") = "[-------SELECCIONAR DESCUENTO GLOBAL-------]"
        row1.Item("IDPERSONA") = 0
        row1.Item("Descuento") = 0
        row1.Item("importe_descuento") = 0.0
        row1.Item("codigo_vale_generico") = ""
        TablaGlobal.Rows.Add(row1)


        ' Appends whatever TBDsctoGlobal holds after the Actualizar calls, copying field by field
        ' into TablaGlobal's columns.
        For Each fila_aux As DataRow In TBDsctoGlobal.Rows

            Dim fila As DataRow = TablaGlobal.NewRow
            fila("idmotor") = fila_aux("idmotor")
            fila("TipoDescuento") = fila_aux("TipoDescuento")
            fila("IDPERSONA") = fila_aux("IDPERSONA")
            fila("Descuento") = fila_aux("Descuento")
            fila("importe_descuento") = fila_aux("importe_descuento")
            fila("codigo_vale_generico") = fila_aux("codigo_vale_generico")
            TablaGlobal.Rows.Add(fila)

        Next

        TablaGlobal = SortedDataTable(TablaGlobal, "idmotor asc")

        Dim dv As New DataView(TablaGlobal)

        ' The distinct copy over these six columns drops duplicate rows, e.g. a discount present
        ' in both the convenio table and TBDsctoGlobal.
        TablaGlobal = dv.ToTable(True, {"idmotor", "TipoDescuento", "IDPERSONA", "Descuento", "importe_descuento", "codigo_vale_generico"})
        cbDescuentosGlobales.Properties.DataSource = TablaGlobal

        cbDescuentosGlobales.EditValue = "0"

        ' Paying with "V" forces the first promotion option, locks it and hides both discount
        ' combos with their values reset.
        If rgPagaCon.EditValue = "V" Then
            RadioGroupPromociones.SelectedIndex = 0
            RadioGroupPromociones.Enabled = False
            cbDescuentosGlobales.EditValue = 0
            cbDescuentosGlobales.Visible = False
            cbConvenios.EditValue = 0
            cbConvenios.Visible = False
        End If

        ' Lines are ordered by unit price, highest first, before PromocionesMxN runs and the grid
        ' is rebound.
        Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
        TablaAgrupada = Tabla
        PromocionesMxN()
        GridControl1.DataSource = Tabla
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Validar_Panel_Producto(False, 0)

    End Sub

End Class
