' Partial form code for three actions of a retail quick-sale screen: applying a chosen global
' discount, saving and printing a collection ticket, and opening a customer's discount detail.
' Choosing a discount clears earlier discount state and recomputes every product row through
' Actualizar, first asking for a generic voucher when the discount carries one. Saving runs
' Validar and a confirmation dialog, then preparar_ticket_recaudacion. That method fills the
' shared BETicketRecaudacion from the form's customer, seller, totals and Tabla rows before
' BLTicketRecaudacion.nuevo stores it.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cbDescuentosGlobales_EditValueChanged(sender As Object, e As EventArgs) Handles cbDescuentosGlobales.EditValueChanged
        estadoDsctGlobal = True
        txtDsctoPrecio.EditValue = 0
        txtDsctoPorc.EditValue = 0
        TBDsctoGlobal.Clear()
        tmpTBDsctoGlobal.Clear()
        Dim vale_generico_cod As String
        Dim monto As String
        ' The selected idmotor must match at least one row of TablaGlobal; only the first match is
        ' read, and an empty result makes r(0) throw.
        Dim r As DataRow() = TablaGlobal.Select("idmotor=" & cbDescuentosGlobales.EditValue)
        vale_generico_cod = r(0)("codigo_vale_generico").ToString
        monto = r(0)("Descuento")
        ' An empty voucher code applies the discount straight away; otherwise the voucher dialog
        ' must return Tag "1" before rows are recomputed.
        If vale_generico_cod = "" Then
            'PRODUCTOS
            For Each row As DataRow In Tabla.Rows
                Actualizar(row("codigo_producto"))
            Next
        Else
            Dim vg As New ValeGenerico
            vg.strCodigoGenerico = vale_generico_cod
            vg.importedescto = monto
            ' The dialog receives the current sale total alongside the discount amount.
            vg.importeTotal = S_Total
            vg.ShowDialog()
            If vg.Tag = "1" Then
                For Each row As DataRow In Tabla.Rows
                    Actualizar(row("codigo_producto"))
                Next
            Else
                ' Rejecting the voucher resets the selection to "0"; when that differs from the
                ' current value, EditValueChanged fires and this handler runs again for that id.
                cbDescuentosGlobales.EditValue = "0"
            End If
            vg.Dispose()
        End If

        Validar_Panel_Producto(False, 0)
        RadioGroupPromociones.SelectedIndex = 0
    End Sub

    Private Sub btnTicketRecaudacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTicketRecaudacion.ItemClick
        Dim Validado As Boolean
        Dim resultMov As Integer
        Validado = Validar()
        If Validado = True Then
            Dim msgConf As New Mensaje_Confirmacion
            msgConf.Titulo = "Nueva Comanda de Recaudación"
            msgConf.Mensaje = "¿Está segur@ que desea generar la Comanda de Recaudación?"
            msgConf.ShowDialog()
            ' Tag "1" marks that the dialog closed through its buttons; Respuesta then tells yes
            ' from no, and only yes saves.
            If msgConf.Tag = "1" Then
                If msgConf.Respuesta Then
                    preparar_ticket_recaudacion()
                    resultMov = BLTicketRecaudacion.nuevo(BETicketRecaudacion)
                    ' nuevo returns a positive value on success, which is used as the ticket
                    ' number to print before the form is cleared.
                    If resultMov > 0 Then
                        Imprimir_Ticket_Recaudacion(resultMov)
                        Limpiar()
                    Else
                        AlertControl1.Show(Me, "Error", "No se grabó la Comanda de Recaudación", "error", My.Resources.problema)
                    End If
                Else
                    Validar_Panel_Producto(False, 0)
                End If
            Else
                Validar_Panel_Producto(False, 0)
            End If
        Else
        End If
    End Sub

    Public Sub preparar_ticket_recaudacion()
        Dim Item As TicketRecaudacion_BE.DetalleBE
        Dim LstDetalle As New List(Of TicketRecaudacion_BE.DetalleBE)

        ' When no customer is set, the default customer's description, document and identity type
        ' come from configuration, and Aux_Codigo ends as 79637 whatever the codigo_auxiliar_pos
        ' setting holds.
        If Aux_Codigo = 0 Or Aux_Codigo = 79637 Then
            Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
            ' IIf evaluates both branches; the text "CLIENTES VARIOS" is used only when
            ' nombre_auxiliar_pos is missing.
            Aux_Desc = IIf(ConfigurationManager.AppSettings("nombre_auxiliar_pos") = Nothing, "CLIENTES VARIOS", ConfigurationManager.AppSettings("nombre_auxiliar_pos"))
            Aux_Identidad = ConfigurationManager.AppSettings("doc_auxiliar_pos")
            Aux_Tipo_Identidad_SUNAT = "1"
            Aux_Codigo = 79637
        End If

        BETicketRecaudacion.IDSUCURSAL = ConfigurationManager.AppSettings("idsucursal")
        BETicketRecaudacion.IDVENDEDOR = Vend_Codigo
        BETicketRecaudacion.IDPERSONA = Aux_Codigo
        BETicketRecaudacion.EAN = "2012196621950" 'Valor fijo quemado, para todas las recaudaciones
        BETicketRecaudacion.CODIGO_ESTADO = "03"
        ' Taxable total plus non-taxable amount, e.g. 100 plus 20 gives an IMPORTE of 120.
        BETicketRecaudacion.IMPORTE = S_Total + T_Inafecto
        BETicketRecaudacion.TIPO = "V"
        For Each row As DataRow In Tabla.Rows
            ' Rows with zero quantity are left out of the ticket detail.
            If row("cantidad") = 0 Then
            Else
                Item = New TicketRecaudacion_BE.DetalleBE
                Item.CODIGO_PRODUCTO = row("codigo_producto")
                Item.CANTIDAD = row("cantidad")
                Item.PRECIO_UNITARIO = row("precio_unitario")
                Item.PORC_DSCTO1 = row("porc_descuento1")
                Item.PORC_DSCTO2 = row("porc_descuento2")
                Item.IMPORTE_TOTAL = row("importe_total")
                Item.GLOSA_DESCUENTO = row("glosa_descuento")
                Item.CANTIDAD_REGALO = row("cantidad_regalo")
                LstDetalle.Add(Item)
            End If
        Next
        BETicketRecaudacion.detalles = LstDetalle

    End Sub

    Private Sub btnDetalleDescuentoCliente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetalleDescuentoCliente.ItemClick
        ' 79637 is the value preparar_ticket_recaudacion assigns when it loads the default
        ' customer, so that customer gets an alert instead of the detail dialog.
        If Aux_Codigo = "79637" Then
            AlertControl1.Show(Me, "INFORMACION NO DISPONIBLE", "Informacion solamente disponible para usuarios registrados", "error", My.Resources.problema)
        Else
            Dim detDtoCliente As New DetalleDescuentoCliente
            detDtoCliente.IdPersona = Aux_Codigo
            detDtoCliente.ShowDialog()
        End If
    End Sub

End Class
