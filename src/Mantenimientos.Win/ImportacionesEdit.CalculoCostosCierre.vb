' Closes an import by recalculating the costs of its stock-entry documents and then setting the
' import to state "15". The cost pass runs in bwCalcularCostos: DoWork walks each entry row,
' prices its kardex lines from TBDet, recalculates stock and unit costs per product and saves the
' lines. RunWorkerCompleted then re-enables the form through bloqueaBotones and closes it only
' when contadorPA reached the grid's row count. Worker-side UI updates go through Me.Invoke. The
' rest fills the order fields from the grid named by sgvOrden and guards the manual close button.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on the worker thread. For each entry it loads the kardex lines and prices each line
    ''' from TBDet by product code. It then hands the lines and the entry's idauditoria to
    ''' recalculaCostosPorImportacion. Any exception ends the whole loop, not just the current
    ''' entry.
    ''' </summary>
    Private Sub InicioiCalcularCostos()
        Try
            Dim rows() As DataRow = Nothing
            Dim TBItems As DataTable

            contadorPA = 0
            For Each item As DataRow In TBParteEntrada.Rows

                TBItems = New DataTable
                TBItems = Kardex_BL.Listar_Todos_Detalles(CType(item("idkardex"), Integer), CType(item("idalmacen"), Integer))

                CheckForIllegalCrossThreadCalls = False

                ' The messages below read "documento" from the focused grid row, so grid row
                ' contadorPA must be the same entry as the current TBParteEntrada row.
                Me.Invoke(New Action(Sub() gvParteEntrada.FocusedRowHandle = contadorPA))

                For Each fila As DataRow In TBItems.Rows
                    rows = TBDet.Select("codigo_producto='" & fila("codigo_producto") & "'")

                    ' A line whose product has no TBDet row keeps its loaded costs but is still
                    ' sent in the save call below.
                    If rows.Length = 0 Then

                    Else
                        ' Example: costo_unitario_soles 12.50 and cantidad 4 give costo_movimiento
                        ' 50.00; the dollar total uses costo_unitario_dolares the same way.
                        fila("costo_movimiento") = rows(0)("costo_unitario_soles") * fila("cantidad")
                        fila("costo_movimientod") = rows(0)("costo_unitario_dolares") * fila("cantidad")

                        ' Currency "01" takes the soles cost, "02" and "03" take the dollar cost,
                        ' and any other code leaves precio_unitario as loaded.
                        Select Case item("codigo_moneda")
                            Case "01"
                                fila("precio_unitario") = rows(0)("costo_unitario_soles")
                            Case "02", "03"
                                fila("precio_unitario") = rows(0)("costo_unitario_dolares")
                        End Select

                        id_Almacen = Integer.Parse(item("idalmacen").ToString)
                        _codigo_producto = fila("codigo_producto").ToString
                        ' Invoke waits for the UI thread, so the lambda reads this line's
                        ' _codigo_producto before the next line overwrites it.
                        Me.Invoke(New Action(Sub() lblMensaje.Text = "Procesando :" & gvParteEntrada.GetFocusedRowCellValue("documento") & " - " & _codigo_producto))

                        ' Stock and unit costs for this product and warehouse are recomputed over
                        ' today's date only, once per matched line, before the batch save.
                        Dim recalculado As Boolean = ConsultasStock_BL.Kardex_Producto_Recalculo(_codigo_producto, id_Almacen, Today, Today)

                        '--actualiza costos unitarios'
                        AuditoriaCosto_BL.ActualizarCostosUnitarios(Today, Today, _codigo_producto, id_Almacen)

                    End If
                Next
                TBItems.AcceptChanges()

                Dim Resultado = Kardex_BL.recalculaCostosPorImportacion(TBItems, item("idauditoria"))

                ' Each entry whose save succeeds also sets the import to state "15". A False
                ' result skips the alert and the state change, but the entry is still counted.
                If Resultado Then
                    Me.Invoke(New Action(Sub() AlertControl1.Show(Me, "Éxito", "se recalcularon todos los ingresos de la parte entrada " & gvParteEntrada.GetFocusedRowCellValue("documento").ToString(), "OK", My.Resources.ok)))
                    BLImportaciones.cambiarEstado(Id, BE.idauditoria, "15", "CAMBIO AL ESTADO CERRADO")
                End If

                ' Counted after its lines are processed. If an exception stops the loop, the
                ' count stays below the grid's row count and the form does not close.
                contadorPA += 1
            Next
        Catch ex As Exception
            Me.Invoke(New Action(Sub() AlertControl1.Show(Me, "Error", ex.Message, "", My.Resources.problema)))
        End Try

    End Sub

    ''' <summary>
    ''' Re-enables the form whether or not the pass finished. Only the contadorPA comparison decides
    ''' whether the form closes.
    ''' </summary>
    Private Sub FinCalcularCostos()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        If contadorPA = gvParteEntrada.RowCount Then
            Me.Close()
        End If
    End Sub

    Private Sub bwCalcularCostos_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwCalcularCostos.DoWork
        InicioiCalcularCostos()
    End Sub

    Private Sub bwCalcularCostos_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwCalcularCostos.RunWorkerCompleted
        FinCalcularCostos()
    End Sub

    ''' <summary>
    ''' False locks the editors in GroupControl1, the large bar buttons and the tabs during the cost
    ''' pass; True unlocks them. Bar buttons with a non-empty Tag are skipped and keep their state.
    ''' </summary>
    Public Sub bloqueaBotones(sw As Boolean)
        Dim c As Object
        Dim item As Object

        For Each c In GroupControl1.Controls
            If TypeOf c Is DevExpress.XtraEditors.LookUpEdit Or TypeOf c Is DevExpress.XtraEditors.SimpleButton Or TypeOf c Is DevExpress.XtraEditors.DateEdit Or TypeOf c Is DevExpress.XtraEditors.SpinEdit Or TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                c.enabled = sw
            End If
            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If
        Next
        For Each item In BarManager1.Items
            If TypeOf item Is DevExpress.XtraBars.BarLargeButtonItem Then
                If item.tag = "" Then
                    item.enabled = sw
                End If
            End If
        Next
        XtraTabControl1.Enabled = sw
    End Sub

    ''' <summary>
    ''' Each timer tick runs recalcular.
    ''' </summary>
    Private Sub tmCalculoCosto_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmCalculoCosto.Tick
        recalcular()
    End Sub

    ''' <summary>
    ''' Fills the order, invoice, currency and exchange-rate fields from the focused row of the grid
    ''' that sgvOrden names. A document number of zero or less clears these fields instead, and a
    ''' non-numeric one makes Integer.Parse throw.
    ''' </summary>
    Private Sub ClickOrden(sdocumento As String)

        If Not (Integer.Parse(sdocumento) > 0) Then
            txtNroOrden.EditValue = ""
            txtMonedaOC.EditValue = ""
            txtNroFactura.EditValue = ""
            deFechaFactura.EditValue = Nothing
            txtTipoCambioDolares.EditValue = 0.0
            txtTipoCambio.EditValue = 0.0
            txtTipoCambioSistema.EditValue = 0.0
            Return
        Else
            Dim nrofactura As String
            Dim estado As String
            Dim Moneda As String
            Dim fecha As String
            Dim Codigo_moneda As String

            If sgvOrden = "gvOrden" Then
                estado = gvOrden.GetFocusedRowCellValue("idpersona").ToString
                nrofactura = gvOrden.GetFocusedRowCellValue("factura_comercial").ToString
                Moneda = gvOrden.GetFocusedRowCellValue("moneda").ToString
                fecha = gvOrden.GetFocusedRowCellValue("fecha_factura_comercial").ToString
                Codigo_moneda = gvOrden.GetFocusedRowCellValue("codigo_moneda").ToString
            Else
                estado = gvOrdenComplementaria.GetFocusedRowCellValue("idpersona").ToString
                nrofactura = gvOrdenComplementaria.GetFocusedRowCellValue("factura_comercial").ToString
                Moneda = gvOrdenComplementaria.GetFocusedRowCellValue("moneda").ToString
                fecha = gvOrdenComplementaria.GetFocusedRowCellValue("fecha_factura_comercial").ToString
                Codigo_moneda = gvOrdenComplementaria.GetFocusedRowCellValue("codigo_moneda").ToString
            End If

            If fecha = "" Then
                deFechaFactura.EditValue = Nothing
            End If
            ' All three rate controls start hidden and at 0. Only the control that matches the
            ' currency is shown below.
            lblTipoCambioDolares.Visible = False
            txtTipoCambioDolares.Visible = False

            lblTipoCambio.Visible = False
            txtTipoCambio.Visible = False

            lblTipoCambioSistema.Visible = False
            txtTipoCambioSistema.Visible = False

            txtTipoCambio.EditValue = 0.0
            txtTipoCambioDolares.EditValue = 0.0
            txtTipoCambioSistema.EditValue = 0.0
            txtNroFactura.EditValue = nrofactura
            txtNroOrden.EditValue = sdocumento
            txtMonedaOC.EditValue = Moneda

            If fecha = "" Then
                AlertControl1.Show(Me, "Alerta", "Ingresar Fec. de Factura/Invoice ", "OK", My.Resources.warning)
            Else
                deFechaFactura.EditValue = fecha
                ' All three boxes get the same sale rate for currency "02" on the invoice date.
                ' Without a date they stay 0.
                txtTipoCambioDolares.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", deFechaFactura.EditValue)
                txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", deFechaFactura.EditValue)
                txtTipoCambioSistema.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", deFechaFactura.EditValue)
            End If

            ' Example: code "03" shows txtTipoCambio, "02" shows txtTipoCambioDolares and "01"
            ' shows none. txtTipoCambioSistema is never shown here.
            Select Case Codigo_moneda
                Case "01" 'Soles"
                Case "02" 'Dolares
                    lblTipoCambioDolares.Visible = True
                    txtTipoCambioDolares.Visible = True
                Case Else
                    lblTipoCambio.Visible = True
                    txtTipoCambio.Visible = True
                    lblTipoCambioSistema.Visible = False
                    txtTipoCambioSistema.Visible = False
            End Select

        End If

    End Sub

    Private Sub gcOrdenComplementaria_Click(sender As System.Object, e As System.EventArgs) Handles gcOrdenComplementaria.Click
        ' sgvOrden must be set before ClickOrden runs, so that it reads the complementary order
        ' grid instead of gvOrden.
        sgvOrden = "gvOrdenComplementaria"
        ClickOrden(gvOrdenComplementaria.GetFocusedRowCellValue("documento").ToString)

    End Sub

    ''' <summary>
    ''' Uses Id, as the cost pass does, whereas the close button passes BE.Idimportacion.
    ''' </summary>
    Private Sub CambiarImportacionACerrado()
        BLImportaciones.cambiarEstado(Id, BE.idauditoria, "15", "CAMBIO AL ESTADO CERRADO")
    End Sub

    Private Sub btnCerrar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrar.ItemClick

        Dim fechaMensaje As String
        ' An empty string from the date check lets the close go ahead; any other text is shown as
        ' the reason for denial.
        fechaMensaje = validar_Fecha_Parte_entrada()

        If Not fechaMensaje = "" Then
            AlertControl1.Show(Me, "Denegado", fechaMensaje, "", My.Resources.warning)
        Else

            If Not BE.Codigo_estado = "15" Then
                Dim f As New Mensaje_Confirmacion
                f.Titulo = "Pregunta"
                f.Mensaje = "Esta seguro de cerrar la Importación N° " & txtNumeroImportacion.EditValue

                f.ShowDialog()

                ' Once confirmed, the form closes even when cambiarEstado returns False. Only the
                ' success alert depends on that result.
                If f.Respuesta Then
                    If BLImportaciones.cambiarEstado(BE.Idimportacion, CType(BE.idauditoria, Integer), "15", "CAMBIO AL ESTADO CERRADO") Then
                        AlertControl1.Show(Me, "Éxito", "Se cerró la importación.", "", My.Resources.ok)
                    End If
                    Me.Close()
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No puede cerrar una Importación en este estado.", "", My.Resources.problema)
            End If

        End If

    End Sub

End Class
