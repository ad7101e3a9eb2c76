' Records a warehouse entry (a kardex movement) for the checked detail lines of the purchase order
' focused in gvCabecera, then updates the order's attended quantities and recalculates stock.
' ingresoAlmacen checks the selection and collects the reference document through
' DetalleIngresoOC. After the user confirms, it builds one Kardex_BE header with detail lines
' costed in soles and dollars and saves it through Kardex_BL. Grabar_Orden_Compra is called before
' the lines are built, because it loads TB_OC, which the currency and attended-quantity logic
' read. State passes through form fields such as TBDet, TB_OC, BE, BE_OC, editor and _IdRegistro,
' and an exception after the save annuls the new record.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports System.Data.SqlClient
Imports Utilitarios

Partial Public Class ProductosOC_Ventas
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Atributos"
#End Region

    ''' <summary>
    ''' Runs in order: validation, reference-document dialog, confirmation, building and saving the
    ''' kardex entry, follow-up updates. Each "Denegado" or "Alerta" path returns before anything is
    ''' saved. CodeError holds the id returned by Kardex_BL.Nuevo, so the Catch block can tell
    ''' whether a record already exists and must be annulled.
    ''' </summary>
    Sub ingresoAlmacen()
        Dim CodeError As Integer = 0

        Dim NExist As Kardex_BE = New Kardex_BE
        CodeError = 0

        Dim BE_OC As Compra_Orden_BE = New Compra_Orden_BE

        Try
            ' While the editor flag is set, the entry is refused. GridView1_FocusedRowChanged
            ' clears the flag when focus moves in the detail grid.
            If editor = True Then
                AlertControl1.Show(Me, "Denegado", "Debe confirmar los ingresos a Recepcionar.", "", My.Resources.problema)
                Return
            End If
            Dim nRegistros As Boolean = True
            ' Concatenating True gives the filter ok='True', so the loop only detects whether any
            ' line is checked. If none is, nRegistros stays True.
            For Each filaP As DataRow In TBDet.Select("ok='" & True & "'")
                nRegistros = False
            Next
            If nRegistros = True Then
                AlertControl1.Show(Me, "Denegado", "No a seleccionado ningun registro.", "", My.Resources.problema)
                Return
            End If

            BE = New Kardex_BE
            Dim frm As DetalleIngresoOC = New DetalleIngresoOC
            ' The dialog gets the warehouse of the first checked line only.
            frm.Idalmacen = TBDet.Select("ok='" & True & "'")(0)("idalmacen")
            frm.ShowDialog()
            ' A Tag of "1" means the dialog returned a reference document.
            If frm.Tag = "1" Then
                BE.Codigo_Documento_Factura = frm.Codigo_documento
                ' The series is padded to three digits and the number to six, so series 1 and
                ' number 245 give "001-000245".
                BE.Numero_Documento_Factura = Format(frm.Serie_documento, "000") & "-" & Format(frm.Numero_documento, "000000")
                BE.Glosa = "INGRESO DESDE OC NRO " & gvCabecera.GetFocusedRowCellValue("documento") & " | " & frm.Glosa
                BE.Fecha = frm.Fecha_ingreso
            Else
                ' Without a document, the entry is blocked only when this setting is "S".
                ' Otherwise it goes ahead with no invoice data, still using the date from the
                ' dialog.
                If ConfigurationManager.AppSettings("flag_doc_referencia_entrada_oc") = "S" Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un documento de referencia, no puede continuar.", "", My.Resources.problema)
                    Return
                Else
                    BE.Codigo_Documento_Factura = Nothing
                    BE.Numero_Documento_Factura = Nothing
                    BE.Glosa = "INGRESO DESDE OC NRO " & gvCabecera.GetFocusedRowCellValue("documento")
                    BE.Fecha = frm.Fecha_ingreso
                End If
            End If
            BE.Fecha_traslado = BE.Fecha
            Dim MsgConfirmacion As Mensaje_Confirmacion = New Mensaje_Confirmacion
            MsgConfirmacion.Titulo = "INGRESO ALMACEN"
            MsgConfirmacion.Mensaje = "¿Esta seguro de hacer el ingreso al almacén de los items seleccionados?"
            MsgConfirmacion.ShowDialog()

            Dim bResp As Boolean = MsgConfirmacion.Respuesta

            If bResp = True Then

                Dim bea As Kardex_BE.DetalleBE = New Kardex_BE.DetalleBE
                Dim lda As List(Of Kardex_BE.DetalleBE) = New List(Of Kardex_BE.DetalleBE)
                Dim almacen As Integer = 0
                ' The rate for currency "02" is taken at the entry date chosen in the dialog.
                BE.Tipo_Cambio_Almacen = Tipo_Cambio_BL.Obtener_TC_Venta("02", BE.Fecha)
                ' Because of the Exit For at the end of this loop, its body runs once, for the
                ' warehouse of the first checked row. The stock recalculation after the save still
                ' covers every checked row.
                For Each fil As DataRow In TBDet.Select("ok='" & True & "'")
                    ' The almacen variable lets only the first row of each warehouse fill the
                    ' header. Later rows with the same idalmacen skip to the next iteration, and
                    ' their detail lines are built by the inner loop below.
                    For Each fila As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & fil.Item("idalmacen"))
                        If almacen = fila.Item("idalmacen") Then
                            Continue For
                        Else
                            almacen = fila.Item("idalmacen")
                        End If
                        BE.IdAlmacen = fila.Item("idalmacen")
                        BE.Numero_Serie = 1
                        If General.CredencialSistema = General.eCredencial.Talratro Then
                            BE.Codigo_Documento = "040"
                        Else
                            BE.Codigo_Documento = "007"
                        End If
                        BE.Tipo_Persona = 2
                        BE.IdPersona = fila.Item("idpersona")
                        BE.Nombre = gvCabecera.GetFocusedRowCellValue("persona")
                        ' The movement depends on the order header. "L" uses the purchase
                        ' movement. "E" looks for a movement flagged for foreign purchases and
                        ' falls back to the purchase movement when that lookup returns 0.
                        If gvCabecera.GetFocusedRowCellValue("local_exterior") = "L" Then
                            BE.IdMovimiento = Almacen_Movimiento_BL.buscarMovimentoCompra()
                        ElseIf gvCabecera.GetFocusedRowCellValue("local_exterior") = "E" Then
                            BE.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_permitir_compra_exterior", "S", "E")
                            If BE.IdMovimiento = 0 Then
                                BE.IdMovimiento = Almacen_Movimiento_BL.buscarMovimentoCompra()
                            End If
                        End If
                        If BE.IdMovimiento = 0 Then
                            AlertControl1.Show(Me, "Denegado", "No se encontro un Movimiento configurado para este Ingreso.", "", My.Resources.warning)
                            Return
                        End If

                        BE.Codigo_Moneda = fila.Item("codigo_moneda")
                        ' The exchange-rate check sits here, not before the loop, so it runs once
                        ' the header is filled. A rate of 0 aborts before any division by it.
                        If BE.Tipo_Cambio_Almacen = 0 Then
                            AlertControl1.Show(Me, "Alerta", "No se encontro TC, coordine con el área de Finanzas. No puede continuar.", "", My.Resources.warning)
                            Return
                        End If

                        Dim _idorden As Integer = gvCabecera.GetFocusedRowCellValue("idorden")
                        ' Loads the order detail into TB_OC and fills BE_OC. The next line reads
                        ' TB_OC, so this call must come first.
                        Grabar_Orden_Compra(_idorden, fila.Item("idalmacen"))
                        ' This replaces the currency taken from the detail row with the currency
                        ' in the first row of the order detail.
                        BE.Codigo_Moneda = (TB_OC.Rows(0)("codigo_moneda"))
                        Dim nItems As Integer = 0
                        bea = New Kardex_BE.DetalleBE
                        lda = New List(Of Kardex_BE.DetalleBE)
                        ' Builds one kardex detail line per checked row of this warehouse. nItems
                        ' numbers the lines in the order they are added.
                        For Each fild As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & fil.Item("idalmacen"))
                            bea = New Kardex_BE.DetalleBE
                            nItems = nItems + 1
                            Dim PresentacionData As Decimal = 0
                            Dim FactorPrecioBot As Decimal = 0
                            Dim PrecioUnitarioRecep As Decimal = 0
                            Dim CostoMovAlmacen As Decimal = 0
                            Dim PrecioUnitario As Decimal = 0

                            If General.CredencialSistema = General.eCredencial.Talratro Then
                                ' Under the Talratro credential, the received quantity is
                                ' expressed in the base unit through the presentations of the
                                ' line's unit of measure. The default presentation adds loose
                                ' units (recepcionarBotellas). Every other presentation adds
                                ' recepcionar times its factor, rounded to a whole number.
                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fild.Item("codigo_unimed"))
                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each Fila4 As DataRow In TBPresentaciones.Rows
                                        If Fila4("flag_predeterminado") = "S" Then
                                            PresentacionData += fild.Item("recepcionarBotellas")
                                        Else
                                            PresentacionData += Format(fild.Item("recepcionar") * Fila4("factor_alm_multiplica_por"), 0)
                                            FactorPrecioBot = Fila4("factor_alm_multiplica_por")
                                        End If
                                    Next
                                End If

                                ' FactorPrecioBot keeps the factor of the last non-default
                                ' presentation and falls back to 1, which avoids dividing by zero.
                                ' Example: price 120, factor 12, 2 received and 3 loose gives
                                ' quantity 3 + 24 = 27, unit price 10, cost 270.
                                If FactorPrecioBot = 0 Then
                                    FactorPrecioBot = 1
                                End If
                                PrecioUnitarioRecep = fild.Item("precio_unitario") / FactorPrecioBot
                                bea.Precio_Unitario = PrecioUnitarioRecep
                                bea.Costo_Movimiento = PrecioUnitarioRecep * PresentacionData
                                bea.Costo_MovimientoD = PrecioUnitarioRecep * PresentacionData
                                ' Both cost fields start equal, and then one is converted. For
                                ' "01", the dollar cost is 270 / rate. For "02", the soles cost is
                                ' 270 × rate.
                                If fild.Item("codigo_moneda") = "01" Then
                                    bea.Costo_MovimientoD = PrecioUnitarioRecep * PresentacionData / BE.Tipo_Cambio_Almacen
                                ElseIf fild.Item("codigo_moneda") = "02" Then
                                    bea.Costo_Movimiento = PrecioUnitarioRecep * PresentacionData * BE.Tipo_Cambio_Almacen
                                End If
                            Else
                                PresentacionData = fild.Item("recepcionar")
                                ' The discount is applied first, then tax is removed if the price
                                ' includes it. Example: price 118, discount 10 and tax 18 give
                                ' (118 − 11.8) / 1.18 = 90.
                                If fild.Item("incluye_impuesto") = "S" Then
                                    bea.Precio_Unitario = (fild.Item("precio_unitario") - (fild.Item("precio_unitario") * (fild.Item("porc_descuento") / 100))) / ((fild.Item("porc_impuesto") / 100) + 1)
                                Else
                                    bea.Precio_Unitario = fild.Item("precio_unitario") - (fild.Item("precio_unitario") * (fild.Item("porc_descuento") / 100))
                                End If
                                ' Only "01" and "02" set the costs. Any other currency code leaves
                                ' both cost fields unset.
                                Select Case (fild.Item("codigo_moneda"))
                                    Case "01" ' PRECIO EN SOLES

                                        bea.Costo_Movimiento = bea.Precio_Unitario * fild.Item("recepcionar")
                                        bea.Costo_MovimientoD = (bea.Precio_Unitario * fild.Item("recepcionar")) / BE.Tipo_Cambio_Almacen

                                    Case "02" ' PRECIO EN DOLARES

                                        bea.Costo_Movimiento = bea.Precio_Unitario * fild.Item("recepcionar") * BE.Tipo_Cambio_Almacen
                                        bea.Costo_MovimientoD = bea.Precio_Unitario * fild.Item("recepcionar")
                                End Select

                            End If


                            bea.Secuencia = nItems
                            bea.Codigo_Producto = fild.Item("codigo_producto")
                            ' The quantity passes through the "n5" format, which rounds it to five
                            ' decimals.
                            bea.Cantidad = Format(PresentacionData, "n5")
                            bea.Codigo_UniMed = Trim(fild.Item("codigo_unimed"))

                            bea.Valor_manual = "S"
                            bea.IdOrden = fild.Item("idorden")
                            bea.Idsolicitud = fild.Item("idsolicitud")
                            ' A null partida becomes an empty string before trimming.
                            bea.Partida = Trim(IIf(IsDBNull(fild.Item("partida")), "", fild.Item("partida")))
                            bea.Flag_inafecto = fild.Item("flag_inafecto")


                            ' A line counts toward the order only if it is linked to an order and
                            ' its product appears in TB_OC. Otherwise 0 is attended. Both branches
                            ' of the _IdRegistro check assign recepcionar.
                            If fild.Item("idorden") > 0 Then
                                Dim aux() As DataRow = TB_OC.Select("codigo_producto='" & fild.Item("codigo_producto") & "'")
                                If aux.Length > 0 Then
                                    If _IdRegistro > 0 Then
                                        bea.Cantidad_Atendida_Orden_Compra = fild.Item("recepcionar")
                                    Else
                                        bea.Cantidad_Atendida_Orden_Compra = fild.Item("recepcionar")
                                    End If
                                Else
                                    bea.Cantidad_Atendida_Orden_Compra = 0
                                End If
                            Else
                                bea.Cantidad_Atendida_Orden_Compra = 0
                            End If

                            lda.Add(bea)
                            ' Under Talratro, each received product can add up to two zero-cost
                            ' container lines. These are looked up with "B" and then "C" through
                            ' ProductoNuevo_BL.buscarCodigoEnvase.
                            If General.CredencialSistema = General.eCredencial.Talratro Then

                                Dim be_de2 As Kardex_BE.DetalleBE = New Kardex_BE.DetalleBE
                                Dim BE_P As Producto_BE = New Producto_BE
                                BE_P = Nothing
                                For num As Integer = 1 To 2
                                    ' nItems advances even when no container is found, so sequence
                                    ' numbers can skip values.
                                    nItems = nItems + 1
                                    BE_P = ProductoNuevo_BL.buscarCodigoEnvase(fild.Item("codigo_producto"), IIf(num = 1, "B", "C"))
                                    bea = New Kardex_BE.DetalleBE
                                    If Not IsNothing(BE_P) Then
                                        bea.Secuencia = nItems
                                        bea.Codigo_Producto = BE_P.Codigo_Producto
                                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fild.Item("codigo_unimed"))
                                        Dim UnidadesDespacho2 As Decimal = 0
                                        ' A container whose unit is "04" takes recepcionar as is.
                                        ' Any other unit converts through the presentations. Here
                                        ' the default presentation contributes loose units times
                                        ' its factor, unlike the product line above, which adds
                                        ' loose units without a factor.
                                        If BE_P.Codigo_UniMed <> "04" Then
                                            If TBPresentaciones.Rows.Count > 0 Then
                                                For Each Fila4 As DataRow In TBPresentaciones.Rows
                                                    If Fila4("flag_predeterminado") = "S" Then
                                                        UnidadesDespacho2 += fild.Item("recepcionarBotellas") * Fila4("factor_alm_multiplica_por")
                                                    Else
                                                        UnidadesDespacho2 += Format(fild.Item("recepcionar") * Fila4("factor_alm_multiplica_por"), 0)
                                                    End If
                                                Next
                                            End If
                                        Else
                                            UnidadesDespacho2 = fild.Item("recepcionar")
                                        End If

                                        ' Container quantities are rounded to four decimals, not
                                        ' five like the product line.
                                        bea.Cantidad = Format(UnidadesDespacho2, "n4")
                                        bea.Precio_Unitario = 0
                                        bea.Costo_Movimiento = 0
                                        bea.Codigo_UniMed = BE_P.Codigo_UniMed
                                        lda.Add(bea)

                                    End If


                                Next
                            End If
                        Next
                    Next
                    If Not IsNothing(BE) Then
                        BE.Detalles = lda
                    End If

                    ''carga el detalle
                    If Not IsNothing(BE) Then
                        ' Nuevo returns the id of the new kardex record, and the voucher is
                        ' generated from that id. A result of 0 or less skips every follow-up step
                        ' below.
                        CodeError = Kardex_BL.Nuevo(BE, Nothing, Nothing, Nothing, Nothing)
                        Dim bResp2 As Boolean = Kardex_BL.Genera_Voucher_Contable_Kardex_Movimiento(CodeError)
                    End If


                    If CodeError > 0 Then
                        For Each fila As DataRow In TBDet.Select("ok='" & True & "'")
                            Dim CodigoProducto As String = fila.Item("codigo_producto")
                            Dim cAlmacen As String = fila.Item("idalmacen")
                            ' Stock is recalculated for every checked line from the first day of
                            ' the entry month up to now.
                            ConsultasStock_BL.Kardex_Producto_Recalculo(CodigoProducto, cAlmacen, New DateTime(BE.Fecha.Year, BE.Fecha.Month, 1), Now)
                        Next
                        ' The message ends with the abbreviated field of the first checked row.
                        AlertControl1.Show(Me, "Exito", "Se realizaron los ingreso en el almacén." & fil.Item("abreviado"), "", My.Resources.accept)
                        ' The PE prompt appears only when actualizaAtencionOC reports success for
                        ' the focused order.
                        If Kardex_BL.actualizaAtencionOC(gvCabecera.GetFocusedRowCellValue("idorden")) Then
                            AlertControl1.Show(Me, "Exito", "Se actualizo la OC N° " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                            ' The saved header is read back to get its document number, padded to
                            ' six digits for the prompt and the form tag.
                            NExist = Kardex_BL.Obtener_Cabecera(CodeError)
                            Dim CadenaVoucher As String = Format(NExist.Numero_Documento, "000000")
                            Dim frmpe As Mensaje_Confirmacion = New Mensaje_Confirmacion
                            frmpe.Titulo = "Documento de Ingreso"
                            frmpe.Mensaje = "¿Desea ver el PE Nro " & CadenaVoucher & "?"
                            frmpe.ShowDialog()

                            If frmpe.Respuesta Then

                                ' The entry document opens as a non-modal child of the same MDI
                                ' parent, identified by the new record's id.
                                Dim f As ParteEdit = New ParteEdit()
                                f.IdRegistro = (CodeError)
                                f.Codigo_Documento = BE.Codigo_Documento
                                f.Tag = "PARTE-ENTRADA-" & CadenaVoucher
                                f.MdiParent = Me.MdiParent
                                f.Show()

                            End If
                        End If
                    End If

                    ' BE and the line lists are cleared after the save, so no later step reuses
                    ' the saved header.
                    BE = New Kardex_BE
                    BE = Nothing
                    lda = New List(Of Kardex_BE.DetalleBE)
                    lda = Nothing
                    bea = New Kardex_BE.DetalleBE
                    bea = Nothing
                    Exit For
                Next

                ' This is reached only after the user confirms the entry and no check above
                ' returned early. The worker is started only when it is not still busy.
                If Not BackgroundWorker1.IsBusy Then
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
            Return

        Catch ex As Exception
            ' A positive CodeError means the record was already saved. It is annulled using the
            ' audit id and document code read back from its header.
            If CodeError > 0 Then
                NExist = Kardex_BL.Obtener_Cabecera(CodeError)
                Kardex_BL.Anula(CodeError, NExist.IdAuditoria, NExist.Codigo_Documento, 0, 0)
            End If
            ' BE may already be Nothing at this point, hence the check.
            If Not IsNothing(BE) Then BE.IdAuditoria = 0
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Fills BE_OC with the attended quantity for each checked line of the given warehouse whose
    ''' product appears in the order detail. It also reloads TB_OC whenever the order id is
    ''' non-zero.
    ''' </summary>
    Sub Grabar_Orden_Compra(ByVal _idorden As Integer, ByVal idalmacen As Integer)

        ' With an order id of 0, TB_OC is not reloaded and BE_OC gets order and audit ids of 0. In
        ' that case the loop below adds no lines and Detalles ends up empty.
        If _idorden = 0 Then
            If _idorden > 0 Then
                BE_OC.IdOrden = _idorden
                TB_OC = Compra_Orden_BL.Listar_Todos_Detalles(_idorden)
            Else
                BE_OC.IdOrden = 0
                BE_OC.IdAuditoria = 0
            End If
        Else
            BE_OC.IdOrden = _idorden
            TB_OC = Compra_Orden_BL.Listar_Todos_Detalles(_idorden)
        End If

        Dim lda As List(Of Compra_Orden_BE.DetalleBE) = New List(Of Compra_Orden_BE.DetalleBE)

        For Each Fila As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & idalmacen)
            If BE_OC.IdOrden > 0 Then
                Dim aux() As DataRow = TB_OC.Select("codigo_producto='" & Fila.Item("codigo_producto") & "'")
                If aux.Length > 0 Then
                    Dim bea As Compra_Orden_BE.DetalleBE = New Compra_Orden_BE.DetalleBE
                    bea.Codigo_Producto = Fila.Item("codigo_producto")
                    If _IdRegistro > 0 Then
                        ' The attended quantity is the line's cantidad, capped. When _IdRegistro
                        ' is set, the cap is the row's cantidad_atendida_orden_compra. Otherwise
                        ' it is the order's remaining balance: ordered 100, already attended 60
                        ' and cantidad 50 give 40.
                        bea.Cantidad_Atendida = Format(IIf(Fila.Item("cantidad") > Fila.Item("cantidad_atendida_orden_compra"), Fila.Item("cantidad_atendida_orden_compra"), Fila.Item("cantidad")), "n4")
                    Else
                        bea.Cantidad_Atendida = Format(IIf(Fila.Item("cantidad") > aux(0)("cantidad") - aux(0)("cantidad_atendida"), aux(0)("cantidad") - aux(0)("cantidad_atendida"), Fila.Item("cantidad")), "n4")
                    End If
                    lda.Add(bea)
                End If
            End If
        Next
        ' The list is assigned even when empty, so Detalles always reflects this call.
        BE_OC.Detalles = lda
    End Sub

    ''' <summary>
    ''' Moving focus in the detail grid clears the editor flag, so ingresoAlmacen no longer refuses
    ''' the entry at its first check.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles gvDetalle.FocusedRowChanged
        editor = False
    End Sub

End Class
