' Records a warehouse entry from the ticked lines of a purchase order. It checks the selection and
' asks DetalleIngresoOC for the entry's document, date and movement, then asks the user to
' confirm. It then builds one Kardex_BE header with a detail for each ticked line in the warehouse
' of the first ticked row. Costs are worked out in both currencies from the sell rate of currency
' "02". Under the DraleVan credential, zero-cost packaging lines are added. After Kardex_BL.Nuevo
' saves the entry, it generates the voucher, recalculates stock, updates the order's fulfilment
' and offers to open the entry. The Catch voids the entry if anything throws once it has an id.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ProductosOC
    Inherits DevExpress.XtraEditors.XtraForm

    'EVENTO CONFIRMAR LAS SELECCIONADAS
    Public Sub ingresoAlmacen()
        ' Array_NewBE starts as an empty entity; the Catch loads it from the saved entry before
        ' reading its IdAuditoria.
        Dim Array_NewBE As New Kardex_BE, IdRegistro As Integer
        IdRegistro = 0
        Dim Orden_BE As New Compra_Orden_BE
        Try
            Dim filas() As DataRow
            ' When editor is set, the entry is refused before any row is read.
            If editor Then
                AlertControl1.Show(Me, "Denegado", "Debe confirmar los ingresos a Recepcionar.", "", My.Resources.Resources.problema)
                Return
            End If

            'Verificamos si ha seleccionado alguna fila
            Dim Sel_Reg As Boolean = True
            ' The filter text becomes ok='True', so only ticked rows come back. Sel_Reg stays True
            ' only on an empty result. IdAlmacen ends with the warehouse of the last ticked row,
            ' and that value is the one passed to the dialog.
            filas = DirectCast(TBDet.Select("ok='" & True & "'"), DataRow())
            For Each _Fila In filas
                Sel_Reg = False
                IdAlmacen = _Fila("idalmacen")
            Next
            If Sel_Reg Then
                AlertControl1.Show(Me, "Denegado", "No a seleccionado ningun registro.", "", My.Resources.Resources.problema)
                Return
            End If

            'Para hacer el ingreso en almacen
            BE = New Kardex_BE
            Dim frm As New DetalleIngresoOC
            frm.Idalmacen = IdAlmacen
            ' The dialog gets the external-inventory module only when this form runs under it.
            ' Otherwise its own default is kept.
            If Me.IdModulo = General.eModulo.Inventarios_Externo Then
                frm.idmodulo = General.eModulo.Inventarios_Externo
            End If
            frm.ShowDialog()

            ' The dialog's Tag chooses the path. "1" means a reference invoice was entered, ""
            ' means the dialog was closed without accepting and nothing is saved, and any other
            ' value means an entry with no document.
            If frm.Tag = "1" Then 'Para una factura

                BE.Codigo_Documento_Factura = frm.Codigo_documento()
                ' A numeric series is padded to three digits, so series 1 with number 25 gives
                ' "001-000025". A non-numeric series is kept as typed before the padded number.
                If IsNumeric(frm.Serie_documento()) Then
                    BE.Numero_Documento_Factura = Format(frm.Serie_documento(), "000") & "-" & Format(frm.Numero_documento(), "000000")
                Else
                    BE.Numero_Documento_Factura = frm.Serie_documento & "-" & Format(frm.Numero_documento(), "000000")
                End If

                BE.Glosa = "INGRESO DESDE OC NRO " & gvCabecera.GetFocusedRowCellValue("documento") & " | " & frm.Glosa()
                BE.Fecha = frm.Fecha_ingreso()
                BE.IdMovimiento = frm.idmovimiento()
            ElseIf frm.Tag = "" Then
                Return
            Else
                ' When the appSettings key flag_doc_referencia_entrada_oc is "S", an entry without
                ' a reference document is refused.
                If System.Configuration.ConfigurationManager.AppSettings("flag_doc_referencia_entrada_oc") = "S" Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un documento de referencia, no puede continuar.", "", My.Resources.Resources.problema)
                    Exit Sub
                End If

                BE.Codigo_Documento_Factura = Nothing
                BE.Numero_Documento_Factura = Nothing

                BE.Glosa = "INGRESO DESDE OC NRO " & gvCabecera.GetFocusedRowCellValue("documento")
                BE.Fecha = frm.Fecha_ingreso()
                BE.IdMovimiento = frm.idmovimiento()
            End If

            ' The transfer date is always the entry date chosen in the dialog.
            BE.Fecha_traslado = BE.Fecha


            Dim confirmar As New Mensaje_Confirmacion
            confirmar.Titulo = "INGRESO ALMACEN"
            confirmar.Mensaje = "¿Esta seguro de hacer el ingreso al almacén de los items seleccionados?"
            confirmar.ShowDialog()
            If confirmar.Respuesta Then
                Dim DetBE As New Kardex_BE.DetalleBE, ArrayDetBE As New List(Of Kardex_BE.DetalleBE), AlmCab As Integer = 0

                ' The sell rate for currency "02" is taken at the entry date. It converts costs in
                ' both directions below.
                BE.Tipo_Cambio_Almacen = Tipo_Cambio_BL.Obtener_TC_Venta("02", BE.Fecha)

                ' This loop runs only once, because the Exit For at its end stops it after the
                ' first ticked row. As a result, only that row's warehouse is entered.
                For Each fila1 As DataRow In TBDet.Select("ok='" & True & "'")


                    For Each fila2 As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & fila1("idalmacen"))


                        ' AlmCab holds the warehouse already handled. Every row here shares
                        ' fila1's warehouse, so only the first pass fills the header and details,
                        ' and later passes are skipped.
                        If AlmCab = fila2("idalmacen") Then
                            Continue For
                        End If

                        AlmCab = fila2("idalmacen")

                        BE.IdAlmacen = fila2("idalmacen")
                        BE.Numero_Serie = 1
                        If General.CredencialSistema = General.eCredencial.DraleVan Then
                            BE.Codigo_Documento = "040"
                        Else
                            BE.Codigo_Documento = "007"
                        End If
                        BE.Tipo_Persona = 2
                        BE.IdPersona = fila2("idpersona")
                        BE.Nombre = gvCabecera.GetFocusedRowCellValue("persona")

                        ' A movement of 0 stops the process here. Nothing has been saved yet, so
                        ' no voiding is needed.
                        If BE.IdMovimiento = 0 Then
                            AlertControl1.Show(Me, "Denegado", "No se encontro un Movimiento configurado para este Ingreso.", "", My.Resources.Resources.warning)
                            Exit Sub
                        End If

                        BE.Codigo_Moneda = fila2("codigo_moneda")

                        ' A zero rate stops the process before it is used as a divisor in the
                        ' detail costs.
                        If BE.Tipo_Cambio_Almacen = 0 Then
                            AlertControl1.Show(Me, "Alerta", "No se encontro TC, coordine con el área de Finanzas. No puede continuar.", "", My.Resources.Resources.warning)
                            Exit Sub
                        End If

                        Dim IdOrden As Integer = CInt(gvCabecera.GetFocusedRowCellValue("idorden"))

                        'datos de OC
                        Dim tipo_importacion As Integer
                        Dim valor_porcentaje As Decimal


                        ' Empty cells leave tipo_importacion and valor_porcentaje at 0, and that
                        ' turns off the import surcharge further down.
                        If gvCabecera.GetFocusedRowCellValue("idtipo_costeo_importacion").ToString <> "" Then
                            tipo_importacion = gvCabecera.GetFocusedRowCellValue("idtipo_costeo_importacion")
                        End If

                        If gvCabecera.GetFocusedRowCellValue("porcentaje").ToString <> "" Then
                            valor_porcentaje = gvCabecera.GetFocusedRowCellValue("porcentaje")
                        End If


                        ' Grabar_Orden_Compra runs before TB_OC is read. The header currency is
                        ' then replaced by the currency in TB_OC's first row, overriding the line
                        ' currency set above.
                        Grabar_Orden_Compra(IdOrden, fila2("idalmacen"))

                        'Cambiamos la moneda
                        BE.Codigo_Moneda = TB_OC.Rows(0).Item("codigo_moneda")


                        Dim Secuencia As Integer = 0
                        'Guardamos el detalle

                        '''''''''para agregar productos'''''''''''''

                        DetBE = New Kardex_BE.DetalleBE
                        ArrayDetBE = New List(Of Kardex_BE.DetalleBE)
                        ' The filter is the same as in the enclosing loop, so the details cover
                        ' every ticked row in this warehouse, numbered by Secuencia starting from
                        ' 1.
                        For Each fila3 As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & fila1("idalmacen"))


                            DetBE = New Kardex_BE.DetalleBE

                            Secuencia += 1

                            Dim P_Envase As Decimal = 0
                            Dim F_Envase As Decimal = 0
                            Dim Factor_Presentacion_Envase As Decimal = 0
                            Dim P_Normal As Decimal = 0
                            Dim precio_unitario As Decimal = 0

                            If General.CredencialSistema = General.eCredencial.DraleVan Then
                                ' Under DraleVan, P_Envase sums over the presentations of the
                                ' line's unit. The default presentation adds the bottle count
                                ' unchanged. The others add recepcionar times their factor,
                                ' rounded to a whole number by Format.
                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fila3.Item("codigo_unimed"))
                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each Fila As DataRow In TBPresentaciones.Rows
                                        If Fila("flag_predeterminado") = "S" Then
                                            P_Envase += (fila3.Item("recepcionarBotellas"))
                                        Else
                                            P_Envase += Format((fila3.Item("recepcionar") * Fila("factor_alm_multiplica_por")), 0)
                                            ' F_Envase keeps the factor of the last non-default
                                            ' presentation; with none, the division below takes 1.
                                            F_Envase = Fila("factor_alm_multiplica_por")
                                        End If
                                    Next
                                End If

                                ' Unit cost is the order price split over the presentation factor.
                                ' For example, 24 / 12 = 2, and 2 * 41 gives a cost of 82. The
                                ' cost is then converted according to the detail currency.
                                If F_Envase = 0 Then
                                    F_Envase = 1
                                End If
                                P_Normal = (fila3.Item("precio_unitario") / F_Envase)

                                DetBE.Precio_Unitario = P_Normal

                                DetBE.Costo_Movimiento = P_Normal * P_Envase
                                DetBE.Costo_MovimientoD = P_Normal * P_Envase
                                ' With a cost of 82 and a rate of 3.5, currency "01" keeps 82 and
                                ' gives 82 / 3.5 ≈ 23.43 in dollars. Currency "02" keeps 82 in
                                ' dollars and gives 82 * 3.5 = 287 in local money. Any other code
                                ' leaves both costs equal.
                                If fila3.Item("codigo_moneda") = "01" Then
                                    DetBE.Costo_MovimientoD = P_Normal * P_Envase / BE.Tipo_Cambio_Almacen
                                ElseIf fila3.Item("codigo_moneda") = "02" Then
                                    DetBE.Costo_Movimiento = P_Normal * P_Envase * BE.Tipo_Cambio_Almacen
                                End If
                            Else
                                P_Envase = fila3.Item("recepcionar")
                                ' The discount is taken off first, then the included tax is
                                ' removed. For example, a price of 118 with a 10% discount and 18%
                                ' tax becomes 118 − 11.8 = 106.2, and 106.2 / 1.18 = 90.
                                If fila3.Item("incluye_impuesto") = "S" Then
                                    DetBE.Precio_Unitario = (fila3.Item("precio_unitario") - (fila3.Item("precio_unitario") * (fila3.Item("porc_descuento") / 100))) / ((fila3.Item("porc_impuesto") / 100) + 1)
                                Else
                                    DetBE.Precio_Unitario = fila3.Item("precio_unitario") - (fila3.Item("precio_unitario") * (fila3.Item("porc_descuento") / 100))
                                End If

                                Dim cod_moneda_detalle As Object = fila3.Item("codigo_moneda")

                                ' For any code other than "01" or "02", both costs stay at their
                                ' initial value.
                                If cod_moneda_detalle = "01" Then
                                    DetBE.Costo_Movimiento = DetBE.Precio_Unitario * fila3.Item("recepcionar")
                                    DetBE.Costo_MovimientoD = DetBE.Precio_Unitario * fila3.Item("recepcionar") / BE.Tipo_Cambio_Almacen
                                ElseIf cod_moneda_detalle = "02" Then
                                    DetBE.Costo_Movimiento = DetBE.Precio_Unitario * fila3.Item("recepcionar") * BE.Tipo_Cambio_Almacen
                                    DetBE.Costo_MovimientoD = DetBE.Precio_Unitario * fila3.Item("recepcionar")
                                End If

                            End If

                            ' Costing type 2 raises both costs by the order's percentage. For
                            ' example, 5% turns 90 into 94.5.
                            If tipo_importacion = 2 Then
                                DetBE.Costo_Movimiento = DetBE.Costo_Movimiento + (DetBE.Costo_Movimiento * (valor_porcentaje / 100))
                                DetBE.Costo_MovimientoD = DetBE.Costo_MovimientoD + (DetBE.Costo_MovimientoD * (valor_porcentaje / 100))
                            End If


                            DetBE.Secuencia = Secuencia
                            DetBE.Codigo_Producto = fila3.Item("codigo_producto")
                            ' The quantity goes through Format with "n5", which rounds it to five
                            ' decimals.
                            DetBE.Cantidad = Format(P_Envase, "n5")
                            DetBE.Codigo_UniMed = Trim(fila3.Item("codigo_unimed"))
                            DetBE.Valor_manual = "S"


                            DetBE.IdOrden = fila3.Item("idorden")
                            DetBE.Idsolicitud = CInt(fila3.Item("idsolicitud"))
                            ' A DBNull partida is stored as an empty string.
                            DetBE.Partida = Trim(IIf(IsDBNull(fila3.Item("partida")), "", fila3.Item("partida")))
                            DetBE.Flag_inafecto = fila3.Item("flag_inafecto")


                            ' The attended quantity is recepcionar only when the line has an order
                            ' id and its product code appears in TB_OC. Otherwise it is 0.
                            If fila3.Item("idorden") > 0 Then
                                Dim Fi() As DataRow
                                Fi = TB_OC.Select("codigo_producto='" & fila3.Item("codigo_producto") & "'")
                                If Fi.Length > 0 Then
                                    If _IdRegistro > 0 Then
                                        DetBE.Cantidad_Atendida_Orden_Compra = fila3.Item("recepcionar")
                                    Else
                                        DetBE.Cantidad_Atendida_Orden_Compra = fila3.Item("recepcionar")
                                    End If
                                Else
                                    DetBE.Cantidad_Atendida_Orden_Compra = 0
                                End If
                            Else
                                DetBE.Cantidad_Atendida_Orden_Compra = 0
                            End If

                            ArrayDetBE.Add(DetBE)

                            If General.CredencialSistema = General.eCredencial.DraleVan Then
                                Dim DetBEP2 As Kardex_BE.DetalleBE
                                DetBEP2 = New Kardex_BE.DetalleBE
                                Dim pdpd As New Producto_BE
                                pdpd = Nothing
                                ' Each line looks up to two packaging products, code "B" and then
                                ' "C". Secuencia grows even when none is found, so the numbering
                                ' can skip. Each product found is added at zero price and cost.
                                For icp As Integer = 1 To 2
                                    Secuencia += 1
                                    pdpd = ProductoNuevo_BL.buscarCodigoEnvase(fila3.Item("codigo_producto"), IIf(icp = 1, "B", "C"))
                                    DetBE = New Kardex_BE.DetalleBE
                                    If Not IsNothing(pdpd) Then
                                        DetBE.Secuencia = Secuencia
                                        DetBE.Codigo_Producto = pdpd.Codigo_Producto

                                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fila3.Item("codigo_unimed"))
                                        Dim P_Envase_ As Decimal = 0
                                        ' A packaging unit of "04" takes recepcionar directly.
                                        ' Otherwise the presentations are summed, and here the
                                        ' default presentation multiplies the bottle count by its
                                        ' factor, unlike the main line above.
                                        If Not pdpd.Codigo_UniMed = "04" Then
                                            If TBPresentaciones.Rows.Count > 0 Then
                                                For Each Fila As DataRow In TBPresentaciones.Rows
                                                    If Fila("flag_predeterminado") = "S" Then
                                                        P_Envase_ += (fila3.Item("recepcionarBotellas") * Fila("factor_alm_multiplica_por"))
                                                    Else
                                                        P_Envase_ += Format((fila3.Item("recepcionar") * Fila("factor_alm_multiplica_por")), 0)
                                                    End If
                                                Next
                                            End If
                                        Else
                                            P_Envase_ = fila3.Item("recepcionar")
                                        End If

                                        DetBE.Cantidad = Format(P_Envase_, "n4")
                                        DetBE.Precio_Unitario = 0.0
                                        DetBE.Costo_Movimiento = 0.0
                                        DetBE.Codigo_UniMed = pdpd.Codigo_UniMed
                                        ArrayDetBE.Add(DetBE)
                                    End If
                                Next
                            End If

                        Next
                    Next

                    If Not IsNothing(BE) Then
                        BE.Detalles = ArrayDetBE
                    End If

                    If Not IsNothing(BE) Then
                        ' Nuevo returns the id of the saved entry, and the accounting voucher is
                        ' generated from that id straight away.
                        IdRegistro = Kardex_BL.Nuevo(BE, Nothing, Nothing, Nothing, Nothing)
                        Dim ok_genera As Boolean
                        ok_genera = Kardex_BL.Genera_Voucher_Contable_Kardex_Movimiento(IdRegistro)
                    End If

                    ' The follow-up steps run only when the save returned a positive id.
                    If IdRegistro > 0 Then
                        Dim fila_ As DataRow
                        For Each fila_ In TBDet.Select("ok='" & True & "'")
                            ' Every ticked row is recalculated, from the first day of the entry
                            ' month to now.
                            ConsultasStock_BL.Kardex_Producto_Recalculo(fila_("codigo_producto"), fila_("idalmacen"), _
                                             New Date(BE.Fecha.Year, BE.Fecha.Month, 1), _
                                             Now)
                        Next

                        ' The success message ends with the abbreviation from the first ticked
                        ' row.
                        AlertControl1.Show(Me, "Exito", "Se realizaron los ingreso en el almacén." & fila1("abreviado"), "", My.Resources.Resources.accept)

                        ' The saved header is read back only when the order update succeeds. It
                        ' supplies the entry number padded to six digits, so 123 becomes "000123".
                        If Kardex_BL.actualizaAtencionOC(CInt(gvCabecera.GetFocusedRowCellValue("idorden"))) Then
                            AlertControl1.Show(Me, "Exito", "Se actualizo la OC N° " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.Resources.accept)

                            Array_NewBE = Kardex_BL.Obtener_Cabecera(IdRegistro)
                            Dim nr3 = Format(Array_NewBE.Numero_Documento, "000000")

                            Dim pregunta As New Mensaje_Confirmacion
                            pregunta.Titulo = "Documento de Ingreso"
                            pregunta.Mensaje = "¿Desea ver el PE Nro " & nr3 & "?"
                            pregunta.ShowDialog()
                            If pregunta.Respuesta Then
                                ' The module decides which viewer form opens. Both viewers get the
                                ' id, the document code, a Tag of "PARTE-ENTRADA-" plus the
                                ' number, and this form's MDI parent.
                                If Me.IdModulo = General.eModulo.Inventarios_Externo Then

                                    Dim frm_ As New ParteEditMovInternos
                                    frm_.IdRegistro = IdRegistro
                                    frm_.Codigo_Documento = BE.Codigo_Documento
                                    frm_.Tag = "PARTE-ENTRADA-" & nr3
                                    frm_.MdiParent = Me.MdiParent
                                    frm_.Show()
                                Else

                                    Dim frm_ As New ParteEdit
                                    frm_.IdRegistro = IdRegistro
                                    frm_.Codigo_Documento = BE.Codigo_Documento
                                    frm_.Tag = "PARTE-ENTRADA-" & nr3
                                    frm_.MdiParent = Me.MdiParent
                                    frm_.Show()
                                End If

                            End If
                        End If

                    End If


                    'Restablecemos la varible
                    BE = New Kardex_BE
                    ' Once BE is Nothing, the Catch's IsNothing check skips the IdAuditoria reset
                    ' if a later step throws.
                    BE = Nothing
                    ArrayDetBE = New List(Of Kardex_BE.DetalleBE)
                    ArrayDetBE = Nothing
                    DetBE = New Kardex_BE.DetalleBE
                    DetBE = Nothing
                    Exit For
                Next

                ' The grid is refreshed after the single pass, whether or not the save produced an
                ' id.
                actualizar()
                ' The worker is started only when it is not still busy from a previous pass.
                If Not BackgroundWorker1.IsBusy Then
                    BackgroundWorker1.RunWorkerAsync()
                End If

            End If

        Catch ex As Exception
            ' Any exception raised after IdRegistro turns positive voids the saved entry. That
            ' includes failures in stock recalculation, the order update or the viewer forms. The
            ' void uses the reloaded header's audit id and document code.
            If IdRegistro > 0 Then
                Array_NewBE = Kardex_BL.Obtener_Cabecera(IdRegistro)
                Kardex_BL.Anula(IdRegistro, Array_NewBE.IdAuditoria, Array_NewBE.Codigo_Documento, 0, 0)
            End If
            If Not IsNothing(BE) Then
                BE.IdAuditoria = 0
            End If
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
            Exit Sub
        End Try
    End Sub


End Class
