' Lists credit sale documents with their collection movements for a date range, lets the user tick
' rows, and posts one collection voucher per ticked row. Loading and posting each run on their own
' BackgroundWorker. For loading, actualizar starts hiloDatos, actualizar_inicio fills TB off the
' UI thread, and actualizar_fin binds TB to the grid. For posting, contabilizar starts
' hiloContabilizar and voucherInicio loads the lookup tables and book code. It then calls
' voucherCobranza and saves the result for each ticked TB row. voucherFin reports the failures
' gathered in msg_error_contabilizar, or reloads on success. voucherCobranza reads TB,
' TBFormaPago, TBPersonasVinculadas and libro_cobranza, so voucherInicio must fill them before
' calling it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Public Class ContabilizarVentasCredito
    ''' <summary>
    ''' Rows loaded by actualizar_inicio and bound to the grid by actualizar_fin; its boolean "ok"
    ''' column holds the user's tick, which voucherInicio uses to pick the rows to post.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Filled in voucherInicio; if the document's idpersona appears here, voucherCobranza credits
    ''' the related-company receivable accounts instead of the usual ones.
    ''' </summary>
    Dim TBPersonasVinculadas As New DataTable
    ''' <summary>
    ''' Payment method catalog keyed by codigo_forma_pagoventa; its flag columns decide which debit
    ''' lines voucherCobranza writes for each payment movement.
    ''' </summary>
    Dim TBFormaPago As New DataTable
    ''' <summary>
    ''' Voucher under construction in voucherCobranza, which replaces it for each matching row and
    ''' returns it; if no row matches, the function returns whatever this field last held.
    ''' </summary>
    Dim BEVou As New Voucher_BE
    ''' <summary>
    ''' Set by actualizar_inicio when the load fails; actualizar_fin shows it, clears it, and skips
    ''' rebinding the grid.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Collects, space separated, the doc of every row that failed to post plus any outer error
    ''' message; voucherFin shows and clears it, and a non-empty value suppresses the automatic
    ''' reload.
    ''' </summary>
    Dim msg_error_contabilizar As String
    ''' <summary>
    ''' Mark-all toggle: the value written into every row's "ok" on the next click of
    ''' btnMarcaDesmarca; inicio sets it True and each successful load sets it False.
    ''' </summary>
    Dim marca As Boolean
    ''' <summary>
    ''' Filter fragment rebuilt on every load and passed to Listar_Todos_Cabecera_Credito.
    ''' </summary>
    Dim filtro As String = ""
    ''' <summary>
    ''' Book code looked up by its description in voucherInicio and stamped on every collection
    ''' voucher header.
    ''' </summary>
    Dim libro_cobranza As String = ""
    Dim libro_ventas As String = ""
    Dim imp_total_soles, imp_total_dolares As Decimal

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Starts the default range at the first day of the current month and ends it today; for
    ''' example, on the 17th the range is day 1 to day 17.
    ''' </summary>
    Public Sub inicio()

        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        cboMes.Properties.DataSource = Varios_BL.Lista_CB_Mes
        marca = True
        ' The month combo stays disabled until the radio group switches to "M".
        cboMes.Enabled = False
    End Sub
    Public Sub nuevo()

        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then

        End If
    End Sub
    ''' <summary>
    ''' A row whose flag_pos is "S" opens the retail quick-sale editor as a modal dialog; any other
    ''' row opens the document editor as a non-modal MDI sibling.
    ''' </summary>
    Public Sub editar()
        ' Does nothing when no row is focused or the focused row has no idtransaccion.
        If gvPrincipal.GetFocusedRowCellValue("idtransaccion") <> Nothing Then
            If gvPrincipal.GetFocusedRowCellValue("flag_pos") = "S" Then
                Dim roVenta As New VentaRapidaRetailEdit
                roVenta.Codigo_Movimiento_Caja = gvPrincipal.GetFocusedRowCellValue("idtransaccion")
                roVenta.Codigo_documento = gvPrincipal.GetFocusedRowCellValue("codigo_documento")
                roVenta.Grabar_Cambio = False
                roVenta.ShowDialog()
            Else
                Dim roTran_Documento_Venta As New Tran_Documento_Venta_Edit
                roTran_Documento_Venta.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idtransaccion")
                roTran_Documento_Venta.Codigo_documento = gvPrincipal.GetFocusedRowCellValue("codigo_documento")
                ' The tag follows the prefix-plus-id pattern that Ver_Asiento searches for, but
                ' editar itself does not look for an open window and opens a new one each time.
                roTran_Documento_Venta.Tag = "DOCUMENTO-" & gvPrincipal.GetFocusedRowCellValue("idtransaccion")
                roTran_Documento_Venta.MdiParent = Me.MdiParent
                roTran_Documento_Venta.Show()
            End If

        End If

    End Sub
    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then


            Dim roMensaje As New Mensaje_Confirmacion
        End If
    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then


            Dim roMensaje As New Mensaje_Confirmacion
        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName creates a unique empty temp file and returns its path; appending
        ' "_datos.xls" gives a second, distinct path that the grid export then creates.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me,
                   "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Starting a file path opens it with whatever program the shell associates with .xls.
        Process.Start(archivo)

    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' The guard returns early while a load is running, because RunWorkerAsync throws on a
        ' worker that is already busy.
        If hiloDatos.IsBusy Then Exit Sub
        ' These buttons stay disabled until actualizar_fin re-enables them on the UI thread.
        btnBuscar.Enabled = False : btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the hiloDatos worker thread and reads the date editors and the checkbox from there;
    ''' failures are caught into msg_error instead of reaching RunWorkerCompleted.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try

            filtro = "c.flag_venta='S' "
            If chkNoContabilizados.EditValue Then
                ' With the checkbox ticked, the filter becomes "c.flag_venta='S'  and
                ' isnull(a.idvoucher,0)=0", keeping only rows with no voucher id.
                filtro += " and isnull(a.idvoucher,0)=0"
            End If

            ' TB is replaced only when the call succeeds; on an exception it keeps the previous
            ' table.
            TB = Documento_Transaccion_BL.Listar_Todos_Cabecera_Credito(deFechaInicio.EditValue, deFechaFin.EditValue, filtro)
            ' Every row starts unticked, and AcceptChanges then marks the rows unchanged so the
            ' cleared ticks do not count as edits.
            For Each fila As DataRow In TB.Rows
                fila.Item("ok") = False
            Next
            TB.AcceptChanges()
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the load worker finishes. It re-enables the buttons that
    ''' actualizar disabled, plus btnSalir and btnContabilizar, which contabilizar disables.
    ''' </summary>
    Public Sub actualizar_fin()
        btnBuscar.Enabled = True : btnActualizar.Enabled = True
        lblProgreso.Visible = False
        btnSalir.Enabled = True
        btnContabilizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If msg_error <> "" Then
            AlertControl1.Show(Me,
                       "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else

            ' Binding the grid to TB makes every tick on the grid write straight into TB's "ok"
            ' column, where voucherInicio reads it.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
            marca = False
        End If


    End Sub
    ''' <summary>
    ''' An id of 0 means the row has no voucher, so nothing opens; an id already shown in a window
    ''' tagged "ASIENTO-&lt;id&gt;" brings that window forward instead of opening another.
    ''' </summary>
    Public Sub Ver_Asiento(ByVal id As Integer)
        If id <> Nothing Then
            Dim roTrans As Tran_Voucher_Edit

            ' Needs the form to be an MDI child, since the search walks the parent's children.
            For Each md As Form In Me.MdiParent.MdiChildren

                If md.Tag = "ASIENTO-" & id Then
                    md.Focus()
                    Exit Sub
                End If
            Next md
            roTrans = New Tran_Voucher_Edit
            roTrans.Id_Registro = id
            ' Period year and month come from the focused row's fecha_documento, and the book code
            ' comes from the codigo_libro_venta app setting rather than from the book lookup in
            ' voucherInicio.
            roTrans.Anio_Contable = CDate(gvPrincipal.GetFocusedRowCellValue("fecha_documento")).Year
            roTrans.Mes_Contable = CDate(gvPrincipal.GetFocusedRowCellValue("fecha_documento")).Month
            roTrans.Codigo_Libro = System.Configuration.ConfigurationManager.AppSettings("codigo_libro_venta")
            roTrans.Tag = "ASIENTO-" & gvPrincipal.GetFocusedRowCellValue("idvoucher")
            roTrans.MdiParent = Me.MdiParent
            roTrans.Show()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the hiloContabilizar worker thread. The two book lookups sit outside the Try, so a
    ''' failure there ends the work and reaches hiloContabilizar_RunWorkerCompleted as e.Error.
    ''' </summary>
    Public Sub voucherInicio()

        Dim Glosa As String = ""

        libro_cobranza = Libro_Contable_BL.Obtener_Detalles("COBRANZA EN TIENDAS").Codigo_Libro
        libro_ventas = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS").Codigo_Libro

        Try
            ' Both lookup tables must be loaded before the loop, because voucherCobranza reads
            ' them for every row.
            TBPersonasVinculadas = Persona_BL.traerPersonasVinculadas
            Dim olTM As New FormaPagoComercial_BL
            TBFormaPago = olTM.Listar_Todos()

            ' The concatenation builds the filter "ok='True'", so only rows the user ticked are
            ' posted.
            For Each fila As DataRow In TB.Select("ok='" & True & "'")

                Try
                    Try
                        Dim contabilizado As Boolean
                        ' A True result is taken to mean this transaction, collection date and
                        ' movement are already posted, so that row is skipped without an error.
                        contabilizado = Documento_Transaccion_BL.ObtenerFecha(fila("idtransaccion"), fila("fecha_cobranza"), fila("movimiento"))

                        ' This local shadows the field of the same name and only receives the
                        ' voucher that voucherCobranza returns.
                        Dim BEVou As New Voucher_BE
                        If contabilizado = False Then

                            Dim idVoucher As Integer = 0

                            BEVou = voucherCobranza(fila("idtransaccion"), fila("movimiento"))
                            ' Nuevo_Credito returns the new voucher id. Only a positive id is
                            ' written back onto the collection movement; any other value leaves
                            ' the row unlinked and adds nothing to the error text.
                            idVoucher = Voucher_BL.Nuevo_Credito(BEVou)

                            If idVoucher > 0 Then
                                Documento_Transaccion_BL.actualizaVoucherCobranzaCredito(fila("idtransaccion"), fila("movimiento"), idVoucher, fila("fecha_cobranza"))

                            End If


                        End If


                    Catch ex As Exception
                        Throw New Exception(ex.Message)
                    End Try
                Catch ex As Exception
                    ' A failure on one row adds that row's doc to the error text and the loop
                    ' moves on, so two failed rows A and B leave " A B".
                    msg_error_contabilizar = msg_error_contabilizar & " " & fila("doc")
                End Try
            Next
        Catch ex As Exception
            ' Reached when loading the lookup tables or selecting the ticked rows fails; the
            ' message is appended to the row failures gathered so far.
            msg_error_contabilizar = msg_error_contabilizar & " " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Builds the collection voucher of the TB row with this idtransaccion and movimiento: the
    ''' collection posts alone, other collections of the document (same day too) post by their own row.
    ''' </summary>
    Public Function voucherCobranza(ByVal idtransaccion As Integer, ByVal movimiento As Integer) As Voucher_BE
        ' Errors are written to the console and swallowed, so the caller receives BEVou in
        ' whatever state it reached, possibly without Detalles.
        Try

            Dim glosa_documento As String = ""
            Dim doc As String = ""

            ' The idtransaccion and movimiento pair normally selects one row. If several rows
            ' match, each rebuilds BEVou and the last one is returned.
            For Each ro As DataRow In TB.Select("idtransaccion='" & idtransaccion & "' AND movimiento='" & movimiento & "'")

                'si nec docs agrupados 
                Dim tablaCaja As New DataTable

                ' The documento column becomes the Documento of every line, while doc below
                ' becomes the glosa of the header and of every line.
                glosa_documento = ro("documento")

                ' The payment movement of this collection. It becomes the debit lines below,
                ' according to its payment method.
                tablaCaja = DocumentoVenta_BL.traerMovimientosPorIDCredito(ro("idtransaccion"), ro("fecha_cobranza"), ro("movimiento"))

                If ro("codigo_estado") = "05" Then
                    ' Status "05" only adds the " - ANULADO" suffix; the resulting glosa reads
                    ' "<doc> DEL <fecha_cobranza> <persona> - ANULADO".
                    doc = ro("doc") & " DEL " & ro("fecha_cobranza") & " " & ro("persona") & " - ANULADO"
                Else
                    doc = ro("doc") & " DEL " & ro("fecha_cobranza") & " " & ro("persona")
                End If

                BEVou = New Voucher_BE
                ' The accounting period is taken from the collection date, not the document date.
                BEVou.Anio = CDate(ro("fecha_cobranza")).Year
                BEVou.Mes = CDate(ro("fecha_cobranza")).Month
                BEVou.Codigo_Libro = libro_cobranza
                BEVou.Fecha = ro("fecha_cobranza")
                BEVou.Glosa = doc
                BEVou.Tipo_Cambio = ro("tipo_cambio")
                BEVou.Flag_Automatico = "S"
                BEVou.Codigo_Moneda = ro("codigo_moneda")
                ' Currency code "01" maps to "S"; every other code maps to "D".
                BEVou.Moneda = IIf(ro("codigo_moneda") = "01", "S", "D")
                BEVou.IdAuditoria = 0

                ' Sequence counter. The entry numbered 1 below is replaced before being added, so
                ' the added lines are numbered from 2 and the credit line takes the last number.
                Dim i As Integer = 0

                Dim colDetallesBE As New List(Of Voucher_BE.DetalleBE)
                Dim detalleBE As Voucher_BE.DetalleBE

                'PRIMERA LINEA HABER            
                i = i + 1
                detalleBE = New Voucher_BE.DetalleBE
                detalleBE.Secuencia = i
                ' The year of the collection date selects the chart of accounts year for every
                ' account lookup except the one in the flag_vale branch.
                Dim fech_vta As Date = ro("fecha_cobranza")
                Dim xclientemn As String = ""
                Dim xclienteme As String = ""

                ' Receivable account names for the final credit line. With credential 149 they
                ' depend on codigo_documento: "001" and "003" give invoices, "002" gives sales
                ' receipts, and other codes give ticket accounts only when flag_pos is "S",
                ' leaving both names empty otherwise. Any other credential always gives invoices.
                If TelviZo.BusinessEntities.General.CredencialSistema = 149 Then

                    Select Case ro("codigo_documento")

                        Case "001"

                            xclientemn = "FACTURAS POR COBRAR MN"
                            xclienteme = "FACTURAS POR COBRAR ME"

                        Case "002"

                            xclientemn = "BOLETAS DE VENTA POR COBRAR MN"
                            xclienteme = "BOLETAS DE VENTA POR COBRAR ME"
                        Case "003"

                            xclientemn = "FACTURAS POR COBRAR MN"
                            xclienteme = "FACTURAS POR COBRAR ME"

                        Case Else

                            If ro("flag_pos") = "S" Then
                                xclientemn = "TICKETS EN SOLES"
                                xclienteme = "TICKETS EN DOLARES"
                            End If
                    End Select
                Else
                    xclientemn = "FACTURAS POR COBRAR MN"
                    xclienteme = "FACTURAS POR COBRAR ME"
                End If

                ' Any match in the related-persons table overrides the choice above; one match or
                ' several have the same effect.
                For Each Row0 As DataRow In TBPersonasVinculadas.Select("idpersona='" & ro("idpersona") & "'")
                    xclientemn = "FACTURAS POR COBRAR DE EMPRESAS VINCULADAS MN"
                    xclienteme = "FACTURAS POR COBRAR DE EMPRESAS VINCULADAS ME"

                Next

                ' Each payment movement is matched to its catalog payment method. Its flags are
                ' checked one after another, not as alternatives, so a method with several flags
                ' set adds several debit lines.
                For Each row As DataRow In tablaCaja.Rows



                    Dim formaPago() As DataRow = TBFormaPago.Select("codigo_forma_pagoventa='" & row("codigo_forma_pagoventa") & "'")

                    For Each ro1 As DataRow In formaPago
                        ' Code "000" adds no line of its own; its amounts are subtracted inside
                        ' the cash branch instead.
                        If row("codigo_forma_pagoventa") = "000" Then

                            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                            'SE ESTABA DESCONTANDO EL SALDO POR EL VALE 
                            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        Else
                            If ro1("flag_efectivo") = "S" Then

                                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                                'ESTA CONDICION DE EFECTIVO NUNCA SE CONTABILIZABA EN 
                                'EL MODULO DE CONTABILIZAR CREDITOS
                                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                                detalleBE = New Voucher_BE.DetalleBE
                                i = i + 1
                                detalleBE.Secuencia = i


                                ' The cash branch picks the account by the movement's own
                                ' currency, while the other branches use the document's currency.
                                If row("codigo_moneda") = "01" Then
                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("TICKETS EN SOLES", fech_vta.Year)
                                Else

                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("TICKETS EN DOLARES", fech_vta.Year)
                                End If
                                detalleBE.Partida = ""
                                detalleBE.Codigo_Concepto = 0
                                detalleBE.Tipo_Persona = 1
                                detalleBE.IdPersona = ro("idpersona")
                                detalleBE.Glosa = doc
                                detalleBE.Codigo_Documento = ro("codigo_documento")

                                detalleBE.Documento = glosa_documento
                                detalleBE.Centro_Costo = ""
                                detalleBE.DH = "D"
                                detalleBE.Analitico = IIf(IsDBNull(ro("numero_identidad")), "", ro("numero_identidad"))
                                detalleBE.Fecha = ro("fecha_cobranza")
                                detalleBE.Fecha_Vencimiento = Nothing
                                detalleBE.Flag_Inafecto = "S"
                                detalleBE.Flag_Afecto = "N"
                                detalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
                                detalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
                                detalleBE.Moneda = BEVou.Moneda

                                Dim importe_vale As Decimal = 0
                                ' Code "000" amounts are negated and summed. For example, cash
                                ' 100.00 with one "000" row of -20.00 gives importe_vale 20,
                                ' Importe_Soles 80.00, and at exchange rate 3.50, Importe_Dolares
                                ' 100/3.5 - 20/3.5 = 22.857, rounded to 22.86.
                                For Each roFV As DataRow In tablaCaja.Select("codigo_forma_pagoventa='" & "000" & "'")
                                    importe_vale = importe_vale + (roFV("importe_total") * -1)
                                Next


                                detalleBE.Importe_Soles = Math.Round(row("importe_total") - importe_vale, 2, MidpointRounding.AwayFromZero)
                                detalleBE.Importe_Dolares = Math.Round((row("importe_total") / ro("tipo_cambio")) - (importe_vale / ro("tipo_cambio")), 2, MidpointRounding.AwayFromZero)

                                colDetallesBE.Add(detalleBE)

                            End If

                            ' Covers credit cards and debit cards that are not gift cards; a debit
                            ' method that is also a gift card is handled only by the gift card
                            ' branch below.
                            If ro1("flag_tarjeta_credito") = "S" Or (ro1("flag_tarjeta_debito") = "S" And ro1("flag_gift_card") = "N") Then
                                Dim xctpios As String = ""
                                Dim xctpios_me As String = ""
                                ' The first brand found in abreviado wins, in the order VISA,
                                ' MASTERCARD, DINERS, then AMERICAN or AMEX; if none is found,
                                ' both account names stay empty.
                                If InStr(ro1("abreviado"), "VISA") <> 0 Then
                                    xctpios = "REMESAS EN TRANSITO-VISA MN"
                                    xctpios_me = "REMESAS EN TRANSITO-VISA ME"
                                ElseIf InStr(ro1("abreviado"), "MASTERCARD") <> 0 Then
                                    xctpios = "EFECTIVO EN TRANSITO-MASTER CARD MN"
                                    xctpios_me = "EFECTIVO EN TRANSITO-MASTER CARD ME"
                                ElseIf InStr(ro1("abreviado"), "DINERS") <> 0 Then
                                    xctpios = "REMESAS EN TRANSITO-DINERS MN"
                                    xctpios_me = "REMESAS EN TRANSITO-DINERS ME"
                                ElseIf InStr(ro1("abreviado"), "AMERICAN") <> 0 Or InStr(ro1("abreviado"), "AMEX") <> 0 Then
                                    xctpios = "EFECTIVO EN TRANSITO-AMERICAN EXPRESS MN"
                                    xctpios_me = "EFECTIVO EN TRANSITO-AMERICAN EXPRESS ME"
                                End If


                                detalleBE = New Voucher_BE.DetalleBE
                                i = i + 1
                                detalleBE.Secuencia = i


                                If ro("codigo_moneda") = "01" Then
                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(xctpios, fech_vta.Year)
                                Else
                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(xctpios_me, fech_vta.Year)
                                End If
                                detalleBE.Partida = ""
                                detalleBE.Codigo_Concepto = 0
                                detalleBE.Tipo_Persona = 1
                                detalleBE.IdPersona = ro("idpersona")
                                detalleBE.Glosa = doc
                                detalleBE.Codigo_Documento = ro("codigo_documento")

                                detalleBE.Documento = glosa_documento
                                detalleBE.Centro_Costo = ""
                                detalleBE.DH = "D"
                                detalleBE.Analitico = IIf(IsDBNull(ro("numero_identidad")), "", ro("numero_identidad"))
                                detalleBE.Fecha = ro("fecha_cobranza")
                                detalleBE.Fecha_Vencimiento = Nothing
                                detalleBE.Flag_Inafecto = "S"
                                detalleBE.Flag_Afecto = "N"
                                detalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
                                detalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
                                detalleBE.Moneda = BEVou.Moneda
                                ' Math.Round without a mode rounds a midpoint to the even digit,
                                ' so 2.345 becomes 2.34 here but 2.35 in the away-from-zero dollar
                                ' amount below.
                                detalleBE.Importe_Soles = Math.Round(row("importe_total"), 2)
                                detalleBE.Importe_Dolares = Math.Round(row("importe_total") / ro("tipo_cambio"), 2, MidpointRounding.AwayFromZero)
                                colDetallesBE.Add(detalleBE)


                            End If
                            If ro1("flag_gift_card") = "S" Then
                                detalleBE = New Voucher_BE.DetalleBE
                                i = i + 1
                                detalleBE.Secuencia = i
                                If ro("codigo_moneda") = "01" Then
                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("VENTA DE GIFT CARD MN", fech_vta.Year)
                                Else
                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("VENTA DE GIFT CARD ME", fech_vta.Year)
                                End If
                                detalleBE.Partida = ""
                                detalleBE.Codigo_Concepto = 0
                                detalleBE.Tipo_Persona = 1
                                detalleBE.IdPersona = ro("idpersona")
                                detalleBE.Glosa = doc
                                detalleBE.Codigo_Documento = ro("codigo_documento")

                                detalleBE.Documento = glosa_documento
                                detalleBE.Centro_Costo = ""
                                detalleBE.DH = "D"
                                detalleBE.Analitico = IIf(IsDBNull(ro("numero_identidad")), "", ro("numero_identidad"))
                                detalleBE.Fecha = ro("fecha_cobranza")
                                detalleBE.Fecha_Vencimiento = Nothing
                                detalleBE.Flag_Inafecto = "S"
                                detalleBE.Flag_Afecto = "N"
                                detalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
                                detalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
                                detalleBE.Moneda = BEVou.Moneda

                                detalleBE.Importe_Soles = Math.Round(row("importe_total"), 2)
                                detalleBE.Importe_Dolares = Math.Round(row("importe_total") / ro("tipo_cambio"), 2, MidpointRounding.AwayFromZero)

                                colDetallesBE.Add(detalleBE)
                            End If

                            ' Also triggered when the document row's own abreviado is "TN",
                            ' whatever the payment method's flags.
                            If ro1("flag_notacredito") = "S" Or ro("abreviado") = "TN" Then

                                detalleBE = New Voucher_BE.DetalleBE
                                i = i + 1
                                detalleBE.Secuencia = i

                                If ro("codigo_moneda") = "01" Then
                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", fech_vta.Year)
                                Else
                                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR ME", fech_vta.Year)
                                End If
                                detalleBE.Partida = ""
                                detalleBE.Codigo_Concepto = 0
                                detalleBE.Tipo_Persona = 1
                                detalleBE.IdPersona = ro("idpersona")
                                detalleBE.Glosa = doc
                                detalleBE.Codigo_Documento = ro("codigo_documento")

                                detalleBE.Documento = glosa_documento
                                detalleBE.Centro_Costo = ""
                                detalleBE.DH = "D"
                                detalleBE.Analitico = IIf(IsDBNull(ro("numero_identidad")), "", ro("numero_identidad"))
                                detalleBE.Fecha = ro("fecha_cobranza")
                                detalleBE.Fecha_Vencimiento = Nothing
                                detalleBE.Flag_Inafecto = "S"
                                detalleBE.Flag_Afecto = "N"
                                detalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
                                detalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
                                detalleBE.Moneda = BEVou.Moneda
                                detalleBE.Importe_Soles = Math.Round(row("importe_total"), 2)
                                detalleBE.Importe_Dolares = Math.Round(row("importe_total") / ro("tipo_cambio"), 2, MidpointRounding.AwayFromZero)
                                colDetallesBE.Add(detalleBE)

                            End If


                            ' This line uses the chart of the current calendar year, not the
                            ' collection year. Its side is debit when the document row's
                            ' flag_notacredito is "S" and credit otherwise, and its amounts are
                            ' the document's IGV columns rather than the movement total.
                            If ro1("flag_vale") = "S" Then
                                detalleBE = New Voucher_BE.DetalleBE
                                i = i + 1
                                detalleBE.Secuencia = i
                                detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IMPUESTO A LAS VENTAS", Now.Year)
                                detalleBE.Partida = ""
                                detalleBE.Codigo_Concepto = 0
                                detalleBE.Tipo_Persona = 1
                                detalleBE.IdPersona = ro("idpersona")
                                detalleBE.Glosa = doc
                                detalleBE.Codigo_Documento = ro("codigo_documento")
                                detalleBE.Documento = glosa_documento
                                detalleBE.Centro_Costo = ""
                                detalleBE.DH = IIf(ro("flag_notacredito") = "S", "D", "H")
                                detalleBE.Analitico = IIf(IsDBNull(ro("numero_identidad")), "", ro("numero_identidad"))
                                detalleBE.Fecha = ro("fecha_cobranza")
                                detalleBE.Fecha_Vencimiento = Nothing
                                detalleBE.Flag_Inafecto = "S"
                                detalleBE.Flag_Afecto = "N"
                                detalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
                                detalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
                                detalleBE.Moneda = BEVou.Moneda
                                detalleBE.Importe_Soles = Math.Round(ro("importe_igv_soles"), 2)
                                detalleBE.Importe_Dolares = Math.Round(ro("importe_igv_dolares"), 2, MidpointRounding.AwayFromZero)

                                colDetallesBE.Add(detalleBE)
                            End If
                        End If

                    Next
                Next

                ' Closing credit line to the receivable account chosen earlier. Its amounts are
                ' the document row's totals, not the sum of the debit lines written above.
                i = i + 1
                detalleBE = New Voucher_BE.DetalleBE
                detalleBE.Secuencia = i

                If ro("codigo_moneda") = "01" Then
                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(xclientemn, fech_vta.Year)
                Else
                    detalleBE.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(xclienteme, fech_vta.Year)
                End If
                detalleBE.Partida = ""
                detalleBE.Codigo_Concepto = 0
                detalleBE.Tipo_Persona = 1
                detalleBE.IdPersona = ro("idpersona")
                detalleBE.Glosa = doc
                detalleBE.Codigo_Documento = ro("codigo_documento")

                detalleBE.Documento = glosa_documento
                detalleBE.Centro_Costo = ""
                detalleBE.DH = "H"
                detalleBE.Analitico = IIf(IsDBNull(ro("numero_identidad")), "", ro("numero_identidad"))
                detalleBE.Fecha = ro("fecha_cobranza")
                detalleBE.Fecha_Vencimiento = Nothing


                detalleBE.Flag_Inafecto = "S"
                detalleBE.Flag_Afecto = "N"
                detalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
                detalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
                detalleBE.Moneda = BEVou.Moneda

                detalleBE.Importe_Soles = Math.Round(ro("importe_total_soles"), 2, MidpointRounding.AwayFromZero)
                detalleBE.Importe_Dolares = Math.Round(ro("importe_total_dolares"), 2, MidpointRounding.AwayFromZero)

                colDetallesBE.Add(detalleBE)

                ' Detalles is assigned once per matching row, after all of that row's lines are
                ' built.
                BEVou.Detalles = colDetallesBE

            Next

        Catch ex As Exception
            Console.Write(ex.Message)
        End Try
        Return BEVou
    End Function

    'FIN VOUCHER

    Public Sub contabilizar()
        ' Moving focus off the grid and calling UpdateCurrentRow commits a pending tick in "ok"
        ' into TB before the worker reads it.
        deFechaInicio.Focus()
        gvPrincipal.UpdateCurrentRow()
        deFechaInicio.Focus()

        If hiloContabilizar.IsBusy Then Exit Sub
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' voucherFin re-enables these buttons except btnSalir, which comes back only through the
        ' reload that follows a fully successful run.
        btnActualizar.Enabled = False : btnSalir.Enabled = False : btnBuscar.Enabled = False : btnContabilizar.Enabled = False
        btnBuscar.Focus()
        gvPrincipal.UpdateCurrentRow()
        btnBuscar.Focus()
        hiloContabilizar.RunWorkerAsync()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    ''' <summary>
    ''' Runs on a worker thread; actualizar_inicio keeps its errors in msg_error instead of
    ''' throwing.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub hiloDatos_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
        lblProgreso.Text = e.ProgressPercentage
    End Sub
    ''' <summary>
    ''' Raised on the UI thread, which lets actualizar_fin touch the controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()

    End Sub

    ''' <summary>
    ''' Choosing "M" enables the month combo and locks the date editors; any other value does the
    ''' reverse. The load in actualizar_inicio always takes its range from the date editors.
    ''' </summary>
    Private Sub rgTipoCatabilizacion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgTipoCatabilizacion.SelectedIndexChanged
        If rgTipoCatabilizacion.EditValue = "M" Then
            cboMes.Enabled = True
            deFechaInicio.Enabled = False
            deFechaFin.Enabled = False

        Else
            cboMes.Enabled = False
            deFechaInicio.Enabled = True
            deFechaFin.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Commits any pending grid edit, then posts only when the user answers yes in the confirmation
    ''' dialog.
    ''' </summary>
    Private Sub btnContabilizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContabilizar.ItemClick
        gvPrincipal.UpdateCurrentRow()
        deFechaInicio.Focus()
        gvPrincipal.UpdateCurrentRow()

        Dim roMensaje As New Mensaje_Confirmacion
        roMensaje.Titulo = "Pregunta"
        roMensaje.Mensaje = "¿Esta seguro de contabilizar los documentos seleccionados?"
        roMensaje.ShowDialog()
        If roMensaje.Respuesta = True Then
            contabilizar()
        End If

    End Sub

    Private Sub hiloContabilizar_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloContabilizar.DoWork
        voucherInicio()
    End Sub

    Private Sub hiloContabilizar_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloContabilizar.RunWorkerCompleted
        ' An exception escaping voucherInicio replaces the accumulated row failures instead of
        ' being added to them.
        If e.Error IsNot Nothing Then msg_error_contabilizar = e.Error.Message
        voucherFin()
    End Sub
    ''' <summary>
    ''' Any error text gets the support alert and no reload. Otherwise a success alert is shown and
    ''' actualizar reloads, so the grid picks up the new voucher ids.
    ''' </summary>
    Public Sub voucherFin()
        btnBuscar.Enabled = True : btnActualizar.Enabled = True
        lblProgreso.Visible = False
        btnContabilizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If msg_error_contabilizar <> "" Then
            AlertControl1.Show(Me,
                       "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error_contabilizar, My.Resources.problema)
            msg_error_contabilizar = ""
        Else
            AlertControl1.Show(Me,
                       "Éxito", "Se contabilizaron los documentos seleccionados.", "", My.Resources.accept)
            actualizar()
        End If

    End Sub

    ''' <summary>
    ''' Writes the current marca into every row's "ok", then flips marca and sets the caption to the
    ''' next action. AcceptChanges keeps the bulk change from leaving rows marked modified.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcaDesmarca.ItemClick
        For i As Integer = 0 To gvPrincipal.RowCount
            If marca = True Then
                gvPrincipal.SetRowCellValue(i, "ok", marca)
            Else
                gvPrincipal.SetRowCellValue(i, "ok", marca)
            End If
        Next
        If marca = True Then
            marca = False
            btnMarcaDesmarca.Caption = "Desmarcar Todo"
        Else
            marca = True
            btnMarcaDesmarca.Caption = "Marcar Todo"
        End If
        TB.AcceptChanges()
        gvPrincipal.RefreshData()
    End Sub

    Private Sub btnVerAsiento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Ver_Asiento(gvPrincipal.GetFocusedRowCellValue("idvoucher"))
    End Sub

    Private Sub btnVerDocumento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        editar()
    End Sub

    Private Sub btnAuditoria_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub
    ''' <summary>
    ''' Opens the audit record of the focused row, or warns when the row has no idauditoria.
    ''' </summary>
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me,
              "Denegado", "Debe selecionar un registro.", My.Resources.problema)
        End If
    End Sub

    Private Sub gvPrincipal_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPrincipal.CellValueChanged
        If e.Column.FieldName = "ok" Then


            If gvPrincipal.GetFocusedRowCellValue("flag_periodo_cerrado") = "N" Then

            Else

            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the collection voucher through idvoucher_cobranza, while the other voucher button
    ''' passes idvoucher.
    ''' </summary>
    Private Sub btnAsientoCobranza_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsientoCobranza.ItemClick
        Ver_Asiento(gvPrincipal.GetFocusedRowCellValue("idvoucher_cobranza"))
    End Sub
End Class
