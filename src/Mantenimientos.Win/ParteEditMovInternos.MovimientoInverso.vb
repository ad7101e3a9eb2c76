' Builds the reverse inventory movement held in BEMovInverso from the form's header controls and
' the detail table TB, and handles a few lookup, print and dialog events of the same form.
' movimientoInverso reads BE for the linked kardex id, transfer date and exchange rate, and reads
' TipoMovimientoInverso to choose between transfer and adjustment rules, so both must be set
' before it runs. Each TB row becomes one detail, with its quantity converted by unit, its cost
' given in both currencies and its served quantity capped against TB_OC and TB_Req.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Linq
Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"



#End Region

    ''' <summary>
    ''' Rebuilds BEMovInverso from scratch on each call, so repeated calls replace the earlier
    ''' header and detail list.
    ''' </summary>
    Sub movimientoInverso()

        Dim BE_Doc As New Documento_BE

        BEMovInverso = New Kardex_BE
        ' The reverse movement reuses the destination kardex id stored on BE, which ties the two
        ' records together.
        BEMovInverso.IdKardex = BE.Idkardex_destino

        Select Case TipoMovimientoInverso
            Case General.eTipoMovimientoInverso.Transferencia
                'ID del movimiento inverso
                'automatico (Transferencia - Transito+Recepcionado)
                'manual (Transferencia Almacen Origen-Almacen Destino)
                If cbMovimiento.GetColumnValue("flag_requiere_aprobacion") = "S" Then
                    ' When the selected movement requires approval, stock enters the movement's
                    ' transit warehouse with status "09" and the chosen destination is kept as the
                    ' next hop; otherwise it enters the destination directly with status "10".
                    BEMovInverso.IdAlmacen = cbMovimiento.GetColumnValue("idalmacen_transferencia_transito")
                    BEMovInverso.Idalmacen_destino = CInt(cboAlmacenDestino.EditValue)
                    BEMovInverso.Codigo_Estado = "09"
                Else
                    BEMovInverso.IdAlmacen = CInt(cboAlmacenDestino.EditValue)
                    BEMovInverso.Codigo_Estado = "10"
                End If
            Case General.eTipoMovimientoInverso.Ajuste 'ID del movimiento inverso
                ' An adjustment re-enters stock into the same warehouse it left, since cbAlmacen
                ' is also used as the origin.
                BEMovInverso.IdAlmacen = cbAlmacen.EditValue
                BEMovInverso.Codigo_Estado = "10" 'dar entrada con el mismo cod_estado
        End Select

        BEMovInverso.Numero_Documento = 0
        BEMovInverso.Numero_Serie = 0
        BEMovInverso.IdAuditoria = 0
        BEMovInverso.Codigo_Documento = "007"
        BEMovInverso.Fecha = CDate(deFechaEmision.EditValue)
        BEMovInverso.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
        BEMovInverso.Tipo_Persona = rgTPersona.EditValue
        BEMovInverso.IdPersona = busAuxiliar.Codigo
        ' The person name comes from the first row of the auxiliary lookup's table and is empty
        ' when that table is Nothing.
        If (Not IsNothing(busAuxiliar.Tabla)) Then
            BEMovInverso.Nombre = busAuxiliar.Tabla.Rows(0).Item("persona")
        Else
            BEMovInverso.Nombre = ""
        End If
        BEMovInverso.Glosa = "INGRESO AUTOMATICO | ALM. : " + cbAlmacen.Text
        ' The movement type is the selected movement's configured inverse, not the movement
        ' itself.
        BEMovInverso.IdMovimiento = cbMovimiento.GetColumnValue("idmovimiento_inverso") 'Automatico - movimiento inverso(Transf=Ingreso)     
        BEMovInverso.Direccion_entrega = txtDireccionEntrega.EditValue
        BEMovInverso.Codigo_Moneda = cbMoneda.EditValue
        BEMovInverso.Fecha_traslado = BE.Fecha_traslado
        BEMovInverso.idalmacen_origen = CInt(cbAlmacen.EditValue)
        If (General.CredencialSistema = General.eCredencial.TelviZo) Then
            ' The distribution is 0 when no general record is chosen, and the chosen general
            ' record (cboGeneral) otherwise.
            BEMovInverso.Iddistribucion = IIf(cboGeneral.Codigo = "", 0, cboGeneral.Codigo)
        End If
        If BEMovInverso.Codigo_Documento = "007" Then
            BEMovInverso.Codigo_Documento_Factura = busDocumentoFactura.Codigo
            ' The invoice number is the number alone when the series is empty, else series and
            ' number joined by a dash, e.g. series "1" and number "45" give "1-45".
            BEMovInverso.Numero_Documento_Factura = IIf(txtSerieDocumentoFactura.EditValue = "", txtNumeroDocumentoFactura.Text, txtSerieDocumentoFactura.Text + "-" + txtNumeroDocumentoFactura.Text)
        Else
        End If
        BEMovInverso.Codigo_Transportista = 0

        Dim cont As Integer = 0
        Dim listaItems As New List(Of Kardex_BE.DetalleBE)
        Dim cantidad As Decimal

        For Each row As DataRow In TB.Rows
            Dim _dr As Kardex_BE.DetalleBE
            _dr = New Kardex_BE.DetalleBE
            cont += 1
            cantidad = 0
            If General.CredencialSistema = General.eCredencial.TelviZo Then

                ' Units other than "04" are converted through their presentations; "04" takes the
                ' box count as is.
                If row("codigo_unimed") <> "04" Then

                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                    If (TBPresentaciones.Rows.Count > 0) Then
                        For Each dr As DataRow In TBPresentaciones.Rows
                            ' Each default presentation adds the bottle count and each other one
                            ' adds boxes times its factor, rounded to a whole number by the "0"
                            ' pattern; e.g. 3 bottles, 2 boxes and one other presentation with
                            ' factor 12 give 3 + 24 = 27.
                            If (dr.Item("flag_predeterminado") = "S") Then
                                cantidad = cantidad + row("botellas")
                            Else
                                cantidad = cantidad + CDbl(Format((row("cajas") * dr.Item("factor_alm_multiplica_por")), 0))
                            End If
                        Next
                    End If
                Else
                    cantidad = row("cajas")
                End If
            Else
                cantidad = row("cantidad")
            End If


            ' Sequence numbers start at 1 and follow the row order of TB.
            _dr.Secuencia = cont
            Select Case TipoMovimientoInverso
                Case General.eTipoMovimientoInverso.Transferencia
                    ' Transfers keep the original product code while adjustments use the
                    ' conversion product; the order and requirement lookups below still match on
                    ' codigo_producto.
                    _dr.Codigo_Producto = row("codigo_producto")
                Case General.eTipoMovimientoInverso.Ajuste
                    _dr.Codigo_Producto = row("codigo_producto_conversion")
            End Select

            ' The quantity is rounded to four decimals through a formatted string before
            ' assignment.
            _dr.Cantidad = Format(cantidad, "n4")
            _dr.Precio_Unitario = IIf(IsDBNull(row("precio_unitario")), 0, row("precio_unitario"))
            _dr.Valor_manual = IIf(requiere_costo, "S", "N")
            Select Case cbMoneda.EditValue
                Case "01"   'SOLES
                    ' Costs are kept in both currencies using BE's exchange rate: in soles a cost
                    ' of 37 at rate 3.7 gives 10 in dollars, and in dollars a cost of 10 gives 37
                    ' in soles; a null cost becomes 0.
                    _dr.Costo_Movimiento = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "")
                    _dr.Costo_MovimientoD = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "") / BE.Tipo_Cambio_Almacen
                Case "02"   'DOLARES
                    _dr.Costo_Movimiento = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "") * BE.Tipo_Cambio_Almacen
                    _dr.Costo_MovimientoD = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "")
            End Select
            _dr.Codigo_UniMed = Trim(row("codigo_unimed"))
            _dr.Precio_venta = IIf(IsDBNull(row("precio_venta")), 0, row("precio_venta"))
            _dr.Idmaquinaria = IIf(IsDBNull(row("idmaquinaria")), 0, row("idmaquinaria"))
            _dr.IdOrden = row("idorden")
            _dr.Partida = Trim(IIf(IsDBNull(row("partida")), "", row("partida")))
            ' Si tiene Orden de Compra
            If row("idorden") > 0 Then
                ' Only the first purchase-order row for the product is used.
                Dim dr_OC As DataRow() = TB_OC.Select("codigo_producto='" & row("codigo_producto") & "'")
                If (dr_OC.Length > 0) Then

                    ' An already saved record caps the served quantity at the row's stored served
                    ' amount; a new one caps it at the order's pending amount, e.g. row 8 against
                    ' an order of 10 with 4 served gives 6.
                    If _IdRegistro > 0 Then
                        _dr.Cantidad_Atendida_Orden_Compra = Format(IIf((row("cantidad") > row("cantidad_atendida_orden_compra")), row("cantidad_atendida_orden_compra"), row("cantidad")), "n4")
                    Else
                        _dr.Cantidad_Atendida_Orden_Compra = Format(IIf((row("cantidad") > dr_OC(0).Item("cantidad") - dr_OC(0).Item("cantidad_atendida")), dr_OC(0).Item("cantidad") - dr_OC(0).Item("cantidad_atendida"), row("cantidad")), "n4")
                    End If
                Else : _dr.Cantidad_Atendida_Orden_Compra = 0
                End If
            Else : _dr.Cantidad_Atendida_Orden_Compra = 0
            End If

            ' Requerimiento
            _dr.IdRequerimiento = row("idrequerimiento")
            If row("idrequerimiento") > 0 Then
                Dim dr_REQ As DataRow() = TB_Req.Select("codigo_producto='" & row("codigo_producto") & "'")
                If (dr_REQ.Length > 0) Then
                    ' Same capping rule as for purchase orders, applied to the requirement table.
                    If _IdRegistro > 0 Then
                        _dr.Cantidad_Atendida_Requerimiento = Format(IIf((row("cantidad") > row("cantidad_atendida_requerimiento")), row("cantidad_atendida_requerimiento"), row("cantidad")), "n4")
                    Else
                        _dr.Cantidad_Atendida_Requerimiento = Format(IIf((row("cantidad") > dr_REQ(0).Item("cantidad") - dr_REQ(0).Item("cantidad_atendida")), dr_REQ(0).Item("cantidad") - dr_REQ(0).Item("cantidad_atendida"), row("cantidad")), "n4")
                    End If
                Else : _dr.Cantidad_Atendida_Requerimiento = 0
                End If
            Else : _dr.Cantidad_Atendida_Requerimiento = 0
            End If

            listaItems.Add(_dr)
        Next

        BEMovInverso.Detalles = listaItems

    End Sub


#Region "Eventos"

    Private Sub cboVendedor_Actualizado(ByVal Valor As String) Handles cboVendedor.Actualizado
        If (cboVendedor.Codigo <> 0 Or cboVendedor.Codigo <> Nothing) Then
            ' Restricts the general lookup to status '06', non-logistics records of the chosen
            ' seller, then copies the seller's person into the auxiliary lookup when it is not
            ' null.
            cboGeneral.Filtro = " a.codigo_estado='06' and isnull(a.flag_logistica,'N')<>'S' and a.idvendedor=" & cboVendedor.Codigo
            If Not IsDBNull(cboVendedor.Tabla.Rows(0).Item("idpersona")) Then
                busAuxiliar.Codigo = cboVendedor.Tabla.Rows(0).Item("idpersona")
            End If
        End If
    End Sub

#End Region


#Region "Funciones"

    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirDirecto.ItemClick

        ' Printing needs a saved record, so an unsaved form only shows an alert.
        If IdRegistro = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe grabar el documento antes de la impresión.", "", My.Resources.problema)
            Exit Sub
        End If
        ' Module 30 asks whether to print the ticket directly or send it to the file set in the
        ' ruta_impresion_pos app setting; other modules use the general print routine.
        Select Case Idmodulo
            Case 30
                Dim mensaje As New Mensaje_Confirmacion
                mensaje.Titulo = "Imprimir"
                mensaje.Mensaje = "Elija la opcion SI para imprimir el Documento y NO para direccionar la impresión al archivo " & Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                mensaje.ShowDialog()
                If mensaje.Respuesta = True Then
                    ImprimirTicket(True)
                Else
                    ImprimirTicket(False)
                End If
                ' The dialog is disposed only after its answer has been read.
                mensaje.Dispose()
            Case Else
                Imprimir("S")
        End Select

    End Sub

#End Region

    Private Sub btnTransportista_Click(sender As Object, e As EventArgs) Handles btnTransportista.Click
        Dim frm As New TransportistaEdit

        ' The transporter editor opens on the current transporter only when its code parses to a
        ' positive number.
        If Val(busTransportista.Codigo) > 0 Then
            frm.Idtransportista = busTransportista.Codigo
        End If

        frm.ShowDialog()
        ' A Tag of 1 after the dialog closes is what makes the edited id get copied back to the
        ' lookup.
        If frm.Tag = 1 Then
            busTransportista.Codigo = frm.Idtransportista
        End If
        frm.Dispose()

    End Sub

    Private Sub cboObra_Actualizado(ByVal Valor As String) Handles cboObra.Actualizado
        If Val(cboObra.Codigo) > 0 Then
            ' The site's address only fills the delivery field when BE has no delivery address, so
            ' a stored one is not overwritten; a null address becomes empty.
            If BE.Direccion_entrega = "" Then
                txtDireccionEntrega.EditValue = IIf(IsDBNull(cboObra.Tabla.Rows(0).Item("direccion")), "", cboObra.Tabla.Rows(0).Item("direccion"))
                txtDireccionEntrega.Focus()
            End If
        End If
    End Sub

    Private Sub cboAlmacenDestino_Actualizado(ByVal Valor As String)

        If Val(cboAlmacenDestino.EditValue) > 0 Then

        End If

    End Sub


End Class
