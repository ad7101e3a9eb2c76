' Builds an inverse kardex movement in BEMovInverso from the form's header controls and the detail
' table TB, and also handles the vendor, print, carrier, work-site and destination-warehouse
' controls. movimientoInverso reads the header values from the controls and from Me.BE, including
' Idkardex_destino, Fecha_traslado and Tipo_Cambio_Almacen, so BE must be filled before it runs.
' It then turns each TB row into a detail, with converted quantities and attended amounts checked
' against TB_OC and TB_Req. The address handlers write txtDireccionEntrega, which
' movimientoInverso later copies, so whichever handler ran last decides the inverse movement's
' delivery address.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each call replaces BEMovInverso with a new object whose kardex id is BE's destination
    ''' kardex. The method only fills the entity and does not save it.
    ''' </summary>
    Public Sub movimientoInverso()
        Dim Busquedas As New Documento_BE
        Me.BEMovInverso = New Kardex_BE
        Me.BEMovInverso.IdKardex = Me.BE.Idkardex_destino
        ' Only types 1 and 2 set the warehouse and state code, so any other value leaves both
        ' unset.
        Select Case TipoMovimientoInverso
            Case 1
                ' When the selected movement's row flags approval with "S", the entry goes to that
                ' movement's transit warehouse, state "09", with the chosen store kept as
                ' Idalmacen_destino. Otherwise it goes straight into the destination with state
                ' "10".
                If Me.cbMovimiento.GetColumnValue("flag_requiere_aprobacion") = "S" Then
                    Me.BEMovInverso.IdAlmacen = Me.cbMovimiento.GetColumnValue("idalmacen_transferencia_transito")
                    Me.BEMovInverso.Idalmacen_destino = CInt(Me.cboAlmacenDestino.Codigo)
                    Me.BEMovInverso.Codigo_Estado = "09"
                Else
                    Me.BEMovInverso.IdAlmacen = CInt(Me.cboAlmacenDestino.Codigo)
                    Me.BEMovInverso.Codigo_Estado = "10"
                End If
            Case 2
                ' Type 2 enters into the source warehouse itself, and its details use
                ' codigo_producto_conversion instead of codigo_producto.
                Me.BEMovInverso.IdAlmacen = CInt(Me.cbAlmacen.EditValue)
                Me.BEMovInverso.Codigo_Estado = "10"
        End Select

        Me.BEMovInverso.Numero_Documento = 0
        Me.BEMovInverso.Numero_Serie = 0
        Me.BEMovInverso.IdAuditoria = 0
        Me.BEMovInverso.Codigo_Documento = "007"
        Me.BEMovInverso.Fecha = CDate(Me.deFechaEmision.EditValue)
        Me.BEMovInverso.Tipo_Cambio_Almacen = Me.txtTipoCambio.EditValue
        Me.BEMovInverso.Tipo_Persona = CInt(Me.rgTPersona.EditValue)
        Me.BEMovInverso.IdPersona = Me.busAuxiliar.Codigo
        ' Rows(0) needs the auxiliary table to hold at least one row whenever it is set.
        If Not IsNothing(Me.busAuxiliar.Tabla) Then
            Me.BEMovInverso.Nombre = Me.busAuxiliar.Tabla.Rows(0)("persona")
        Else
            Me.BEMovInverso.Nombre = ""
        End If

        Me.BEMovInverso.Glosa = "INGRESO AUTOMATICO | ALM. : " + Me.cbAlmacen.Text
        ' The inverse movement type comes from the same cbMovimiento row that supplied the
        ' approval flag and transit warehouse.
        Me.BEMovInverso.IdMovimiento = Me.cbMovimiento.GetColumnValue("idmovimiento_inverso")
        Me.BEMovInverso.Direccion_entrega = Me.txtDireccionEntrega.EditValue
        Me.BEMovInverso.Codigo_Moneda = Me.cbMoneda.EditValue
        Me.BEMovInverso.Fecha_traslado = Me.BE.Fecha_traslado
        ' The origin is always the source warehouse, whatever the movement type.
        Me.BEMovInverso.idalmacen_origen = CInt(Me.cbAlmacen.EditValue)

        If General.CredencialSistema = General.eCredencial.Renrotor Then
            ' Under Renrotor, the distribution is 0 when cboGeneral is empty and otherwise takes
            ' the general record code.
            Me.BEMovInverso.Iddistribucion = IIf(Me.cboGeneral.Codigo = "",
                                                0, Me.cboGeneral.Codigo)
        End If

        ' Codigo_Documento was set to "007" above, so this branch runs and copies the invoice
        ' fields.
        If Me.BEMovInverso.Codigo_Documento = "007" Then
            Me.BEMovInverso.Codigo_Documento_Factura = Me.busDocumentoFactura.Codigo
            ' An empty series gives the number alone, while series "F001" and number "123" give
            ' "F001-123".
            Me.BEMovInverso.Numero_Documento_Factura = IIf(Me.txtSerieDocumentoFactura.EditValue = "",
                                                             Me.txtNumeroDocumentoFactura.Text,
                                                             Me.txtSerieDocumentoFactura.Text + "-" + Me.txtNumeroDocumentoFactura.Text)
        Else

        End If

        Me.BEMovInverso.Codigo_Transportista = 0


        Dim Fila As DataRow
        Dim FilaPresentaciones, Det() As DataRow
        Dim i As Integer = 0
        Dim Detalle As Kardex_BE.DetalleBE
        Dim ListaDetalles As New List(Of Kardex_BE.DetalleBE)
        Dim cantidadConvertida As Decimal

        ' Each TB row becomes one detail, in row order, and its sequence number counts up from 1.
        For Each Fila In TB.Rows

            Detalle = New Kardex_BE.DetalleBE
            i = i + 1

            cantidadConvertida = 0

            If General.CredencialSistema = General.eCredencial.Renrotor Then
                ' Under the Renrotor credential, units other than "04" are converted through their
                ' presentations. The default presentation adds the bottle count, and every other
                ' presentation adds cases times its factor, rounded to a whole number. For
                ' example, 3 cases, factor 12 and 5 bottles give 5 + 36 = 41. With no
                ' presentations the quantity stays 0.
                If Fila("codigo_unimed") <> "04" Then
                    ' TBPresentaciones is overwritten for every converted row, so afterwards it
                    ' holds the last such row's presentations.
                    Me.TBPresentaciones = Unidad_Medida_BL.ListaDetalles(Fila("codigo_unimed"))
                    If Me.TBPresentaciones.Rows.Count > 0 Then
                        For Each FilaPresentaciones In Me.TBPresentaciones.Rows
                            If FilaPresentaciones("flag_predeterminado") = "S" Then
                                cantidadConvertida += Fila("botellas")
                            Else
                                cantidadConvertida += Format(Fila("cajas") * FilaPresentaciones("factor_alm_multiplica_por"), 0)
                            End If
                        Next


                    End If
                Else
                    ' Unit "04" takes the case count as the quantity, with no conversion.
                    cantidadConvertida = Fila("cajas")
                End If
            Else
                cantidadConvertida = Fila("cantidad")
            End If

            Detalle.Secuencia = i

            Select Case TipoMovimientoInverso
                Case 1
                    Detalle.Codigo_Producto = Fila("codigo_producto")
                Case 2
                    Detalle.Codigo_Producto = Fila("codigo_producto_conversion")
            End Select

            ' The quantity is passed through an "n4" format, which rounds it to four decimals, so
            ' 41 becomes 41.0000.
            Detalle.Cantidad = Format(cantidadConvertida, "n4")
            Detalle.Precio_Unitario = IIf(IsDBNull(Fila("precio_unitario")),
                                         0, Fila("precio_unitario"))
            Detalle.Valor_manual = IIf(requiere_costo, "S", "N")
            ' Under currency "01" the cost is in local currency and the foreign cost divides by
            ' BE's exchange rate, so 37 at 3.7 gives 10. Under "02" the cost is foreign and the
            ' local cost multiplies by that rate. Any other currency leaves both costs unset. The
            ' rate comes from BE, not from txtTipoCambio as in the header.
            Select Case Me.cbMoneda.EditValue
                Case "01"
                    Detalle.Costo_Movimiento = Format(IIf(IsDBNull(Fila("costo_movimiento")),
                                                          0,
                                                          Fila("costo_movimiento")), "")
                    Detalle.Costo_MovimientoD = Format(IIf(IsDBNull(Fila("costo_movimiento")),
                                                       0,
                                                       Fila("costo_movimiento")), "") / CDbl(Me.BE.Tipo_Cambio_Almacen)
                Case "02"
                    Detalle.Costo_Movimiento = Format(IIf(IsDBNull(Fila("costo_movimiento")),
                                                       0,
                                                       Fila("costo_movimiento")), "") * CDbl(Me.BE.Tipo_Cambio_Almacen)
                    Detalle.Costo_MovimientoD = Format(IIf(IsDBNull(Fila("costo_movimiento")),
                                                       0,
                                                       Fila("costo_movimiento")), "")
            End Select

            Detalle.Codigo_UniMed = Trim(Fila("codigo_unimed"))
            Detalle.Precio_venta = IIf(IsDBNull(Fila("precio_venta")),
                                         0, Fila("precio_venta"))
            Detalle.Idmaquinaria = IIf(IsDBNull(Fila("idmaquinaria")),
                                         0, Fila("idmaquinaria"))
            ' idorden and idrequerimiento are read without a DBNull guard, and they are compared
            ' with 0 below, so TB rows must hold numbers there.
            Detalle.IdOrden = Fila("idorden")
            Detalle.Partida = Trim(IIf(IsDBNull(Fila("partida")), "", Fila("partida")))
            If Fila("idorden") > 0 Then
                ' Only the first order line with the same product code is used.
                Det = Me.TB_OC.Select("codigo_producto='" & Fila("codigo_producto") & "'")
                If Det.Length > 0 Then
                    ' A saved record caps the attended amount at the row's own
                    ' cantidad_atendida_orden_compra. A new record caps it at the order's pending
                    ' quantity, so an order of 100 with 70 attended and a row of 50 gives 30.
                    If _IdRegistro > 0 Then
                        Detalle.Cantidad_Atendida_Orden_Compra = Format(IIf(Fila("cantidad") > Fila("cantidad_atendida_orden_compra"),
                                                                             Fila("cantidad_atendida_orden_compra"),
                                                                             Fila("cantidad")), "n4")
                    Else
                        Detalle.Cantidad_Atendida_Orden_Compra = Format(IIf(Fila("cantidad") > (Det(0)("cantidad") - Det(0)("cantidad_atendida")),
                                                                            (Det(0)("cantidad") - Det(0)("cantidad_atendida")),
                                                                             Fila("cantidad")), "n4")
                    End If
                Else
                    Detalle.Cantidad_Atendida_Orden_Compra = 0
                End If
            Else
                Detalle.Cantidad_Atendida_Orden_Compra = 0
            End If
            Detalle.IdRequerimiento = Fila("idrequerimiento")
            If Fila("idrequerimiento") > 0 Then
                ' Requirements follow the same rules as orders, using TB_Req and
                ' cantidad_atendida_requerimiento.
                Det = Me.TB_Req.Select("codigo_producto='" & Fila("codigo_producto") & "'")
                If Det.Length > 0 Then
                    If _IdRegistro > 0 Then
                        Detalle.Cantidad_Atendida_Requerimiento = Format(IIf(Fila("cantidad") > Fila("cantidad_atendida_requerimiento"),
                                                                             Fila("cantidad_atendida_requerimiento"),
                                                                             Fila("cantidad")), "n4")
                    Else
                        Detalle.Cantidad_Atendida_Requerimiento = Format(IIf(Fila("cantidad") > (Det(0)("cantidad") - Det(0)("cantidad_atendida")),
                                                                             (Det(0)("cantidad") - Det(0)("cantidad_atendida")),
                                                                             Fila("cantidad")), "n4")
                    End If
                Else
                    Detalle.Cantidad_Atendida_Requerimiento = 0
                End If
            Else
                Detalle.Cantidad_Atendida_Requerimiento = 0
            End If
            ListaDetalles.Add(Detalle)
        Next
        ' The finished list replaces any earlier details of the inverse movement.
        Me.BEMovInverso.Detalles = ListaDetalles
    End Sub

    ''' <summary>
    ''' A vendor change limits cboGeneral to that vendor's records in state '06' whose logistics
    ''' flag is not 'S'. It also sets the auxiliary person from the vendor's first row when
    ''' idpersona is not null.
    ''' </summary>
    Private Sub cboVendedor_Actualizado(ByVal Valor As String) Handles cboVendedor.Actualizado
        If Me.cboVendedor.Codigo <> 0 Or Me.cboVendedor.Codigo <> Nothing Then
            Me.cboGeneral.Filtro = " a.codigo_estado='06' and isnull(a.flag_logistica,'N')<>'S' and " _
                              & "a.idvendedor=" & CLng(Me.cboVendedor.Codigo)

            If Not IsDBNull(Me.cboVendedor.Tabla.Rows(0)("idpersona")) Then
                Me.busAuxiliar.Codigo = Me.cboVendedor.Tabla.Rows(0)("idpersona")
            End If
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirDirecto.ItemClick
        ' Printing needs a saved record, and IdRegistro 0 stops here with an alert.
        If Me.IdRegistro = 0 Then
            Me.AlertControl1.Show(Me, "Proceso denegado", "Debe grabar el documento antes de la impresión.", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
            Exit Sub
        End If


        Select Case Me.Idmodulo
            Case 30
                Dim fMensaje As New Mensaje_Confirmacion
                fMensaje.Titulo = "Imprimir"
                ' Yes prints the ticket, and No sends it to the file path taken from the
                ' ruta_impresion_pos app setting.
                fMensaje.Mensaje = "Elija la opcion SI para imprimir el Documento y NO para direccionar la impresión al archivo " & _
                                    Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                fMensaje.ShowDialog()

                If fMensaje.Respuesta Then
                    ImprimirTicket(True)
                Else
                    ImprimirTicket(False)
                End If
                ' The dialog is disposed only after its Respuesta has been read.
                fMensaje.Dispose()


            ' This module asks for a folio first, and prints only when the dialog sets Tag to "1",
            ' after copying its folio into txtFolio.
            Case 5008
                Dim vConsulta As New ConsultaFolio
                vConsulta.ShowDialog()

                If vConsulta.Tag = "1" Then
                    Me.txtFolio.EditValue = vConsulta.txtFolio.EditValue

                    Me.Imprimir("S")
                End If
                vConsulta.Dispose()
            Case Else
                Me.Imprimir("S")
        End Select
    End Sub

    Private Sub btnTransportista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransportista.Click
        Dim vTransportista As New TransportistaEdit

        ' A positive carrier code opens the editor on that carrier, and otherwise the editor opens
        ' without one.
        If Val(Me.busTransportista.Codigo) > 0 Then
            vTransportista.Idtransportista = Me.busTransportista.Codigo
        End If
        vTransportista.ShowDialog()
        ' The selection is copied back only when the dialog sets Tag to 1.
        If vTransportista.Tag = 1 Then
            Me.busTransportista.Codigo = vTransportista.Idtransportista
        End If
        vTransportista.Dispose()
    End Sub

    Private Sub cboObra_Actualizado(ByVal Valor As String) Handles cboObra.Actualizado
        If Val(Me.cboObra.Codigo) > 0 Then
            ' The work-site address is filled in only when BE holds no delivery address, so a
            ' saved address is kept. The check reads BE, not the text box.
            If Me.BE.Direccion_entrega = "" Then
                Me.txtDireccionEntrega.EditValue = IIf(IsDBNull(Me.cboObra.Tabla.Rows(0)("direccion")), "", Me.cboObra.Tabla.Rows(0)("direccion"))
                Me.txtDireccionEntrega.Focus()
            End If
        End If
    End Sub

    Private Sub cboAlmacenDestino_Actualizado(ByVal Valor As String) Handles cboAlmacenDestino.Actualizado
        If Val(Me.cboAlmacenDestino.Codigo) > 0 Then
            ' Unlike the work-site handler, this one always overwrites the delivery address, using
            ' the "dirección" column of the warehouse's first row.
            Me.txtDireccionEntrega.EditValue = Me.cboAlmacenDestino.Tabla.Rows(0)("dirección")
        End If
    End Sub
End Class
