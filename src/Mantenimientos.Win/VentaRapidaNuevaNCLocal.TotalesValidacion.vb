' Computes the totals of a credit-note form from the rows of Tabla, stores the vendor or client
' picked in the busGeneral search box, and checks the form before a document is saved.
' Actualizar_Labels fills the shared fields S_Total, Dcto, Impuesto, Total, T_Afecto and
' T_Inafecto and the two currency labels, and both Validar and the panel reset call it first.
' After a search, Bus_Vendedor or Bus_Cliente stores the selection and returns the search box to
' client mode through Validar_Panel_Producto. Imprimir runs Validar, then a document-type dialog,
' then Validar_Documento for a manual credit note, before saving.
Imports System.Configuration
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities.General

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

    'Totales

    Public Sub Actualizar_Labels()
        ' Every total is zeroed first, so when Tabla is Nothing they all stay 0 and the labels
        ' keep their previous text.
        S_Total = 0 : D_Total = 0 : Impuesto = 0 : Dcto = 0 : Total = 0 : T_Afecto = 0 : T_Inafecto = 0

        If Not IsNothing(Tabla) Then
            For Each Fila As DataRow In Tabla.Rows
                ' Only rows with a positive cantidad count. S_Total takes the taxed part of each
                ' row, which is importe_total minus total_inafecto.
                If Fila("cantidad") > 0 Then
                    S_Total += (Fila("importe_total") - Fila("total_inafecto"))
                    T_Afecto += Fila("importe_total")
                    T_Inafecto += Fila("total_inafecto")
                End If
            Next
            ' The discount is a percentage of the taxed subtotal only. For example, 10% of 118 is
            ' 11.8, and Math.Round makes it 12 when redondea_igv_pos is "S".
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                Dcto = Math.Round((txtDscto.EditValue / 100) * S_Total)
            Else
                If txtDscto.EditValue = 0 Then
                    Dcto = 0
                Else
                    Dcto = (txtDscto.EditValue / 100) * S_Total
                End If
            End If
            S_Total = S_Total - Dcto
            ' The foreign-currency amount divides by the tipo_cambio_pos setting, converted from
            ' its string. The zero check skips the division when there is nothing to convert.
            D_Total = IIf(S_Total = 0, 0, S_Total / ConfigurationManager.AppSettings("tipo_cambio_pos"))

            Dim Total_MN As Decimal = 0
            Dim Total_MEx As Decimal = 0
            ' The displayed total adds the untaxed amount back to the discounted taxed subtotal.
            ' It is kept in a local variable, not in the shared fields.
            Total_MN = S_Total + T_Inafecto
            Total_MEx = IIf(Total_MN = 0, 0, Total_MN / ConfigurationManager.AppSettings("tipo_cambio_pos"))

            lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") & " " & Format(S_Total, "n")
            lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") & " " & Format(D_Total, "n")

            lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") & " " & Format(Total_MN, "n")
            lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") & " " & Format(Total_MEx, "n")

            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                ' The tax is taken out of a tax-inclusive amount. With IGV 18 and S_Total 106.2,
                ' the base is 106.2 / 1.18 = 90, so Impuesto is 16.2, or 16 when rounded.
                Impuesto = Math.Round(S_Total - (S_Total / (1 + (IGV / 100))))
            Else
                Impuesto = IIf(S_Total = 0, 0, S_Total - (S_Total / (1 + (IGV / 100))))
            End If

            If T_Inafecto > 0 Then
                Total = S_Total - Impuesto
                Total = Total + T_Inafecto
            Else
                Total = S_Total - Impuesto
            End If

            Total = (S_Total - Impuesto) + T_Inafecto

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds T_Afecto as a net-of-tax base, applying the discount row by row. With rounding on,
    ''' each row is rounded separately, so the sum can differ from Actualizar_Labels. It counts rows
    ''' whatever their cantidad and needs Tabla to be loaded.
    ''' </summary>
    Public Sub Carcular_Afecto_InAfecto()
        T_Afecto = 0 : T_Inafecto = 0
        For Each Fila As DataRow In Tabla.Rows
            If Fila("flag_inafecto") = "S" Then
                T_Afecto += 0.0
                T_Inafecto += Fila("total_inafecto")
            Else
                Dim afectoConDescuento As Decimal = 0
                ' For example, importe_subtotal 118 with a 10% discount gives 106.2, and with IGV
                ' 18 the base added is 106.2 / 1.18 = 90.
                afectoConDescuento = Fila("importe_subtotal") - ((txtDscto.EditValue / 100) * Fila("importe_subtotal"))
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    T_Afecto += Math.Round(afectoConDescuento / (1 + (IGV / 100)))
                Else
                    T_Afecto += (afectoConDescuento / (1 + (IGV / 100)))
                End If

                T_Inafecto += Fila("total_inafecto")

            End If
        Next
    End Sub

    Public Sub Bus_Vendedor()
        Vend_Codigo = busGeneral.Codigo
        Vend_Desc = busGeneral.Descripcion
        RibbonPageGroup3.Text = Vend_Desc
        ' The reset also recalculates the totals and switches the search box back to clients.
        Validar_Panel_Producto(False, 0)
    End Sub

    Public Sub Bus_Cliente()
        Aux_Codigo = busGeneral.Codigo
        Aux_Desc = busGeneral.Descripcion
        ' These reads use the first row of busGeneral.Tabla, so the search must leave at least one
        ' row there.
        Aux_Identidad = busGeneral.Tabla.Rows(0)("numero_identidad")
        Aux_Tipo_Identidad = busGeneral.Tabla.Rows(0)("tipo_identidad")

        DockPanel2.Text = Aux_Desc

        ' The same greeting dialog opens on the birthday itself. It also opens within
        ' dias_despues_onomastico_pos days after it or within dias_antes_onomastico_pos days
        ' before it.
        If ConfigurationManager.AppSettings("flag_saludo_onomastico_pos") = "S" And busGeneral.Tabla.Rows(0)("cumpleanio") <> "" Then
            ' cumpleanio holds day and month as "dd/MM" and is compared with today's date. Adding
            ' the leap year 2000, moved to this year, makes a date that CDate parses using the
            ' current culture, 29/02 too.
            If busGeneral.Tabla.Rows(0)("cumpleanio") = Now.Day.ToString("00") & "/" & Now.Month.ToString("00") Then

                Dim frm As New Onomastico
                frm.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")
                frm.ShowDialog()

            ElseIf Now.Date > CDate(busGeneral.Tabla.Rows(0)("cumpleanio") & "/2000").AddYears(Now.Year - 2000).Date Then
                ' This year's birthday has passed, so the absolute DateDiff counts the days since
                ' it. For example, a birthday three days ago shows the greeting when the setting
                ' is 3 or more.
                If Math.Abs(DateDiff(DateInterval.Day, Now, CDate(busGeneral.Tabla.Rows(0)("cumpleanio") & "/2000").AddYears(Now.Year - 2000))) <= ConfigurationManager.AppSettings("dias_despues_onomastico_pos") Then
                    Dim frm As New Onomastico
                    frm.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")
                    frm.ShowDialog()
                End If
            Else
                ' Here the birthday is still ahead this year, so the difference counts the days
                ' until it.
                If Math.Abs(DateDiff(DateInterval.Day, CDate(busGeneral.Tabla.Rows(0)("cumpleanio") & "/2000").AddYears(Now.Year - 2000), Now)) <= ConfigurationManager.AppSettings("dias_antes_onomastico_pos") Then
                    Dim frm As New Onomastico
                    frm.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")
                    frm.ShowDialog()
                End If
            End If
        End If

        Validar_Panel_Producto(False, 0)
    End Sub

    ''' <summary>
    ''' When Btn is True, Tipo_Btn 2 searches vendors with adding and editing off, and 3 searches
    ''' clients with both on. Any other value only clears the input. When Btn is False, the form
    ''' goes back to its default client-search state.
    ''' </summary>
    Public Sub Validar_Panel_Producto(ByVal Btn As Boolean, ByVal Tipo_Btn As Integer)
        If Btn Then
            If Tipo_Btn = 2 Then
                btnCliente.Checked = False
                lbGeneral.Text = "Vendedor: "
                busGeneral.TipoBusqueda = eBusqueda_Nuevo.Vendedor
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = False
                busGeneral.Editar = False
            ElseIf Tipo_Btn = 3 Then
                btnVendedor.Checked = False
                lbGeneral.Text = "Cliente: "
                busGeneral.TipoBusqueda = eBusqueda_Nuevo.Clientes
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = True
                busGeneral.Editar = True
            End If

            ' flag_touch_panel is converted straight to Boolean, so it must hold a value such as
            ' True or False. When it is set, the on-screen letter pad opens instead of the search
            ' text getting focus.
            If ConfigurationManager.AppSettings("flag_touch_panel") Then
                UcLetras.EditValue = ""
                UcLetras.Visible = True
                UcLetras.popTexto.ShowPopup()
            Else
                busGeneral.popTexto.EditValue = ""
                busGeneral.Focus()
            End If
        Else
            Actualizar_Labels()
            btnVendedor.Checked = False
            lbGeneral.Text = "Cliente: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Clientes
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = True
            busGeneral.Editar = True
            UcLetras.EditValue = ""
            UcLetras.Visible = False
            busGeneral.popTexto.EditValue = ""
            busGeneral.Focus()
        End If
    End Sub

    Public Function Validar() As Boolean
        Actualizar_Labels()
        Dim Filas As DataRow()
        ' At least one row must have a cantidad of 1 or more.
        Filas = Tabla.Select("cantidad>=1")
        If Filas.Length = 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese la Cantidad al menos para un producto", "error", My.Resources.problema)
            Return False
        Else
            If ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                ' The threshold is compared with S_Total, the discounted taxed amount, which
                ' leaves out T_Inafecto.
                If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then

                    ' The configured generic client is treated as having no identity number, which
                    ' forces the capture dialog below.
                    If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then Aux_Identidad = ""

                    If Aux_Identidad = "" Then
                        AlertControl1.Show(Me, "Error", "Para la Nota de Credito con monto mayor a S/  " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        Dim frm As New VentaRapidaCliente
                        frm.Auxiliar = Aux_Desc
                        frm.ShowDialog()

                        ' A Tag of "1" means the dialog was accepted, and its name and number then
                        ' replace the client's. Otherwise the panel is reset and validation fails.
                        If frm.Tag = "1" Then
                            Aux_Desc = frm.Auxiliar
                            Aux_Identidad = frm.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If
            End If

            btnVistaPrevia.Visibility = BarItemVisibility.Never
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns True only when the document dialog is accepted and the confirmation is answered yes.
    ''' Every other path resets the panel and returns False.
    ''' </summary>
    Public Function Validar_Documento() As Boolean
        Dim frm As New DocManual
        frm.Codigo_Documento = "003"
        frm.ShowDialog()
        If frm.Tag = "1" Then
            ' The date, number and reason are kept on the form even if the confirmation is
            ' declined.
            Fecha_DocManual = frm.Fecha
            Documento_Manual = frm.Documento
            IdMotivo_Manual = frm.IdMotivo_Manual
            Descripcion_Motivo = frm.Descripcion_Motivo

            Dim Mensaje As New Mensaje_Confirmacion
            Mensaje.Titulo = "Advertencia"
            Mensaje.Mensaje = "Desea generar la Nota de Credito Nº " & Documento_Manual

            Mensaje.ShowDialog()
            If Mensaje.Tag = "1" Then
                If Mensaje.Respuesta Then
                    Return True
                Else
                    Validar_Panel_Producto(False, 0)
                    Return False
                End If
            Else
                Validar_Panel_Producto(False, 0)
                Return False
            End If
        Else
            Validar_Panel_Producto(False, 0)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Nothing is saved unless Validar passes and the ticket dialog is accepted. The
    ''' doc_notacredito_manual code also needs Validar_Documento to return True, while any other
    ''' code goes straight to Grabar_Documento_Venta.
    ''' </summary>
    Public Sub Imprimir()
        If Validar() Then
            Dim frm As New TicketDocManual
            frm.ShowDialog()
            If frm.Tag = "1" Then
                Flag_DocManual = frm.FlagDocManual
                If frm.Codigo_documento = ConfigurationManager.AppSettings("doc_notacredito_manual") Then
                    If Validar_Documento() Then
                        Grabar_Documento_Venta(frm.Codigo_documento)
                    End If
                Else
                    Grabar_Documento_Venta(frm.Codigo_documento)
                End If
            End If
        End If
    End Sub

End Class
