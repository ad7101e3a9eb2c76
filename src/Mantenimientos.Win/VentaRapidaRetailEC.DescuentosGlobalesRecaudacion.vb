' Handles three actions on the quick-sale form: choosing a global discount, generating a
' collection ticket, and showing a customer's discount detail. Choosing a discount clears earlier
' discount state and looks up the selected row. If that row has a generic voucher code, a voucher
' dialog must approve it before pricing is re-applied to every product row. The ticket action asks
' for confirmation, then fills the shared BETicketRecaudacion entity from Tabla through
' preparar_ticket_recaudacion, saves it, prints it and resets the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Alerter
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports SPM.Utils
Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    '#### TICKET RECAUDACION

    Private Sub cbDescuentosGlobales_EditValueChanged(sender As Object, e As EventArgs) Handles cbDescuentosGlobales.EditValueChanged
        estadoDsctGlobal = True
        ' The manual amount and percent discounts and both global-discount tables are reset, so
        ' the new selection starts from zero.
        Me.txtDsctoPrecio.EditValue = 0
        Me.txtDsctoPorc.EditValue = 0
        TBDsctoGlobal.Clear()
        tmpTBDsctoGlobal.Clear()

        Dim filas() As Data.DataRow

        Dim descuento As String
        Dim codigo_vale_generico As String

        filas = TablaGlobal.Select("idmotor=" & cbDescuentosGlobales.EditValue)

        ' filas(0) assumes at least one row matches the selected idmotor; an empty result throws
        ' here.
        codigo_vale_generico = filas(0).Item("codigo_vale_generico").ToString
        descuento = filas(0).Item("Descuento")

        ' An empty voucher code applies the discount directly. Otherwise the dialog receives the
        ' code, the discount and the current total, and it approves only by setting Tag to "1".
        If codigo_vale_generico = "" Then
            For Each Fila As DataRow In Tabla.Rows
                Actualizar(Fila("codigo_producto"))
            Next
        Else
            'verificar criterios y descuentos.
            Dim vale As New ValeGenerico
            vale.strCodigoGenerico = codigo_vale_generico
            vale.importedescto = descuento
            vale.importeTotal = S_Total
            vale.ShowDialog()
            If vale.Tag = "1" Then
                For Each fila As DataRow In Tabla.Rows
                    Actualizar(fila("codigo_producto"))
                Next
            Else
                ' A rejected voucher resets the combo to "0", which raises EditValueChanged again
                ' for that value.
                Me.cbDescuentosGlobales.EditValue = "0"
            End If
            vale.Dispose()
        End If
        Me.Validar_Panel_Producto(False, 0)
        Me.RadioGroupPromociones.SelectedIndex = 0

    End Sub

    Private Sub btnTicketRecaudacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTicketRecaudacion.ItemClick

        If Validar() Then

            Dim Rpta As New Mensaje_Confirmacion
            Rpta.Titulo = "Nueva Comanda de Recaudación"
            Rpta.Mensaje = "¿Está segur@ que desea generar la Comanda de Recaudación?"
            Rpta.ShowDialog()

            ' A new ticket is built only when Tag is "1" and Respuesta is True; any other outcome
            ' just refreshes the product panel.
            If Rpta.Tag = "1" Then
                If Rpta.Respuesta = True Then

                    Call preparar_ticket_recaudacion()

                    ' nuevo returns the new ticket code. Only a positive code prints the ticket
                    ' and clears the sale; otherwise the data stays on the form and an alert is
                    ' shown.
                    Dim cod = BLTicketRecaudacion.nuevo(BETicketRecaudacion)

                    If cod > 0 Then
                        Imprimir_Ticket_Recaudacion(cod)
                        Call Limpiar()
                    Else
                        Me.AlertControl1.Show(Me, "Error", "No se grabó la Comanda de Recaudación", "error", My.Resources.problema)
                    End If

                Else
                    Call Validar_Panel_Producto(False, 0)
                End If
            Else
                Call Validar_Panel_Producto(False, 0)
            End If

        End If

    End Sub

    Sub preparar_ticket_recaudacion()

        Dim lst As New List(Of TicketRecaudacion_BE.DetalleBE)

        ' For an unset or walk-in customer, the name and document are reloaded from app settings,
        ' with the name defaulting to "CLIENTES VARIOS". Aux_Codigo still ends as 79637, so
        ' IDPERSONA is 79637.
        If Aux_Codigo = 0 Or Aux_Codigo = 79637 Then '79637 es el codigo del auxiliar en version retail
            Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
            Aux_Desc = IIf(ConfigurationManager.AppSettings("nombre_auxiliar_pos") = Nothing, "CLIENTES VARIOS", ConfigurationManager.AppSettings("nombre_auxiliar_pos"))
            Aux_Identidad = ConfigurationManager.AppSettings("doc_auxiliar_pos")
            Aux_Tipo_Identidad_SUNAT = "1"
            Aux_Codigo = 79637
        End If

        BETicketRecaudacion.IDSUCURSAL = ConfigurationManager.AppSettings("idsucursal")
        BETicketRecaudacion.IDVENDEDOR = Vend_Codigo
        BETicketRecaudacion.IDPERSONA = Aux_Codigo
        BETicketRecaudacion.EAN = "2012196621950"
        BETicketRecaudacion.CODIGO_ESTADO = "03"
        ' The header total is S_Total as shown on the form, not a sum of the detail lines.
        BETicketRecaudacion.IMPORTE = S_Total
        BETicketRecaudacion.TIPO = "V"

        For Each row As DataRow In Tabla.Rows

            ' Zero-quantity rows are skipped; for example, rows with quantities 2, 0 and 1 produce
            ' two detail lines.
            If row("cantidad") = 0 Then
                Continue For
            End If

            Dim det As New TicketRecaudacion_BE.DetalleBE
            det.CODIGO_PRODUCTO = row("codigo_producto")
            det.CANTIDAD = row("cantidad")
            det.PRECIO_UNITARIO = row("precio_unitario")
            det.PORC_DSCTO1 = row("porc_descuento1")
            det.PORC_DSCTO2 = row("porc_descuento2")
            det.IMPORTE_TOTAL = row("importe_total")
            det.GLOSA_DESCUENTO = row("glosa_descuento")
            det.CANTIDAD_REGALO = row("cantidad_regalo")

            lst.Add(det)

        Next

        BETicketRecaudacion.detalles = lst

    End Sub

    Private Sub btnDetalleDescuentoCliente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetalleDescuentoCliente.ItemClick

        ' The walk-in customer code blocks the dialog, because detail is shown only for registered
        ' customers.
        If Aux_Codigo = "79637" Then
            Me.AlertControl1.Show(Me, "INFORMACION NO DISPONIBLE", "Informacion solamente disponible para usuarios registrados", "error", My.Resources.problema)

            Exit Sub
        End If

        Dim frm As New DetalleDescuentoCliente
        frm.IdPersona = Me.Aux_Codigo
        frm.ShowDialog()
    End Sub

End Class
