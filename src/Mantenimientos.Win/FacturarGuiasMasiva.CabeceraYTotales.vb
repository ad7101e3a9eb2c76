' Builds the detail lines for a bulk invoice of dispatch guides, prices them, totals them and
' checks the invoice header before saving. When a guide is ticked in gvPrincipal, the handler
' rebuilds TBDet from every ticked guide and fills in prices, discounts and the quantity still to
' invoice. actualizaLabels turns TBDet into the net, tax, exempt, perception and total fields.
' Percepciones and the company and client handlers keep TBPercepciones, txtPorcPercepcion and
' base_percepcion in step for that calculation. Validar_Cabecera is the gate that a save is meant
' to pass.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks run in a fixed order, and the first failure shows an alert, focuses the offending
    ''' control and returns False, so the user fixes one field at a time.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        txtObs.Focus()
        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Cliente", "", My.Resources.problema)
            busCliente.Focus()
            Return False
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If
        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Documento", "", My.Resources.problema)
            busDocumento.Focus()
            Return False
        End If
        If cbSerie.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Serie del Documento", "", My.Resources.problema)
            cbSerie.Focus()
            Return False
        End If
        If txtNumero.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Numero del Documento", "", My.Resources.problema)
            txtNumero.Focus()
            Return False
        End If
        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Forma de Pago", "", My.Resources.problema)
            cbFormaPago.Focus()
            Return False
        End If
        ' The warehouse is required only when the invoice affects inventory.
        If chAfectaInventario.EditValue = "S" Then
            If busAlmacen.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacen", "", My.Resources.problema)
                busAlmacen.Focus()
                Return False
            End If
        End If
        ' Only the date parts are compared, so the due date may fall on the emission date but not
        ' before it.
        If CDate(deFechaVencimiento.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then
            AlertControl1.Show(Me, "Denegado", "La Fecha de Vencimiento no puede ser menor a la Fecha de Emisión.", "", My.Resources.problema)
            deFechaVencimiento.Focus()
            Return False
        End If
        If Me.txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Tipo de Cambio.", "", My.Resources.problema)
            Me.txtTipoCambio.Focus()
            Return False
        End If
        ' Reads row 0 of the document lookup's table, so a document must be loaded there. For a
        ' credit-note document this check also disables the second client picker and then lets
        ' validation continue.
        If busDocumento.Tabla.Rows(0)("flag_notacredito") = "S" Then
            busCliente2.Enabled = False
        End If

        If Me.cboMotivo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar el Motivo.", "", My.Resources.problema)
            Me.cboMotivo.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Recomputes every line and all totals from scratch. The output fields are zeroed first, so a
    ''' field left unset by a branch below shows 0.
    ''' </summary>
    Sub actualizaLabels()
        Dim sum_importe, sum_impuesto, sum_totales, sum_descuentos, sum_inafectas, importe_noinafecto As Decimal
        sum_importe = 0 : sum_impuesto = 0 : importe_noinafecto = 0 : sum_totales = 0 : sum_descuentos = 0 : sum_inafectas = 0

        txtImporteNeto.EditValue = 0.0
        txtImporteDescuento.EditValue = 0.0
        txtImporteImpuesto.EditValue = 0.0
        txtImportePed.EditValue = 0.0
        txtImporteTotal.EditValue = 0.0
        txtImporteInafecto.EditValue = 0.0

        For Each row As DataRow In TBDet.Rows
            Dim importe, fila_descuento As Decimal
            importe = 0 : fila_descuento = 0
            ' Line example: atender_ahora 10 at price 5 with a 10% discount gives a discount of 5
            ' and an importe of 45. Both values are written back into the row.
            importe = row("atender_ahora") * row("precio_unitario")
            fila_descuento = importe * (row("porcentaje_descuento") / 100)
            row("descuento") = fila_descuento
            importe = importe - fila_descuento
            row("importe") = importe
            sum_descuentos = sum_descuentos + fila_descuento
            ' Exempt lines go to sum_inafectas and are never taxed. All other lines feed
            ' sum_importe.
            If row("flag_inafecto") = "S" Then
                sum_inafectas = sum_inafectas + importe
            Else
                sum_importe = sum_importe + importe
            End If
        Next
        TBDet.AcceptChanges()
        sum_importe = sum_importe


        ' sum_impuesto and sum_totales treat sum_importe as a pre-tax amount. The "002" perception
        ' threshold below uses sum_totales in both IGV modes.
        sum_impuesto = (sum_importe * (IGV / 100))
        sum_totales = sum_importe + sum_impuesto

        If chIncluyeIGV.EditValue = "N" Then 'INCLUYE IGV ("N" is the box checked)
            txtImporteDescuento.EditValue = sum_descuentos
            ' Prices already include tax here, so net is backed out. For example, if IGV held 10,
            ' a taxable sum of 110 gives net 100 and tax 10, and the total is 110 plus the exempt
            ' amount.
            txtImporteNeto.EditValue = sum_importe / (1 + (IGV / 100))
            txtImporteImpuesto.EditValue = txtImporteNeto.EditValue * (IGV / 100)
            txtImporteTotal.EditValue = sum_importe + sum_inafectas
            txtImporteInafecto.EditValue = sum_inafectas

        Else 'NO INCLUYE IGV
            txtImporteDescuento.EditValue = sum_descuentos
            ' Prices exclude tax here, so tax is added on top and the total is net plus tax plus
            ' exempt.
            txtImporteNeto.EditValue = sum_importe
            txtImporteImpuesto.EditValue = sum_impuesto
            txtImporteTotal.EditValue = sum_totales + sum_inafectas
            txtImporteInafecto.EditValue = sum_inafectas
        End If

        ' Perception applies only when a perception table was loaded. For document "001" the rate
        ' is always applied to the running total. For "002" it is applied only when sum_totales
        ' exceeds base_percepcion. Any other document code leaves the perception at 0.
        If IsNothing(TBPercepciones) OrElse TBPercepciones.Rows.Count <= 0 Then
        Else
            Select Case busDocumento.Codigo
                Case "001"
                    If txtPorcPercepcion.EditValue > 0 Then
                        txtImportePed.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                        txtImporteTotal.EditValue = txtImporteTotal.EditValue + txtImportePed.EditValue
                    Else
                        txtImportePed.EditValue = 0
                    End If
                Case "002"
                    If sum_totales > base_percepcion Then
                        If txtPorcPercepcion.EditValue > 0 Then
                            'SUMARLE LA PERCEPCION
                            txtImportePed.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                            txtImporteTotal.EditValue = txtImporteTotal.EditValue + txtImportePed.EditValue
                        End If
                    Else
                        txtImportePed.EditValue = 0
                    End If
            End Select
        End If
    End Sub

    Private Sub gvDetalle_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)

    End Sub

    Private Sub cboEmpresas_EditValueChanged(sender As Object, e As EventArgs) Handles cboEmpresas.EditValueChanged
        ' A null flag on the company row skips the perception reload entirely and keeps the
        ' previous rate. The series lists are reloaded in every case.
        If Not IsDBNull(cboEmpresas.GetColumnValue("flag_agente_percepcion")) Then
            If cboEmpresas.GetColumnValue("flag_agente_percepcion") = "S" Then
                flag_agente_percepcion = True
            Else
                flag_agente_percepcion = False
            End If
            Percepciones()
        End If

        Serie()
        SerieGuias()
    End Sub

    Private Sub busCliente_Actualizado1(ByVal Valor As String) Handles busCliente.Actualizado
        ' Non-numeric or zero client codes are ignored. For a valid client, the channel is fetched
        ' and the rate and base are copied again from the perception table already in memory,
        ' without querying it again.
        If Val(busCliente.Codigo) > 0 Then
            BECanalCliente = Persona_BL.traerCanalCliente(busCliente.Codigo)

            If IsNothing(TBPercepciones) OrElse TBPercepciones.Rows.Count <= 0 Then
            Else
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0)("porc_percepcion_normal")
                base_percepcion = TBPercepciones.Rows(0)("base_percepcion")
            End If

            If Not IsDBNull(busCliente.Tabla.Rows(0)("idlista")) Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the perception-agent branch makes the perception controls visible. The other branch
    ''' leaves their visibility as it is and zeroes the rate and base.
    ''' </summary>
    Sub Percepciones()

        If flag_agente_percepcion Then
            lblPorcPercepcion.Visible = True
            txtPorcPercepcion.Visible = True

            lblImportePed.Visible = True
            txtImportePed.Visible = True
            ' Rates are looked up by the month and year of the emission date, so changing that
            ' date needs this method to run again to pick up a different period.
            TBPercepciones = Parametro_BL.traerPercepciones(Month(deFechaEmision.EditValue), Year(deFechaEmision.EditValue))
            If IsNothing(TBPercepciones) OrElse TBPercepciones.Rows.Count <= 0 Then
                txtPorcPercepcion.EditValue = 0
                base_percepcion = 0
            Else
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0)("porc_percepcion_normal")
                base_percepcion = TBPercepciones.Rows(0)("base_percepcion")
            End If
        Else
            txtPorcPercepcion.EditValue = 0
            base_percepcion = 0
        End If

    End Sub

    Private Sub chIncluyeIGV_CheckedChanged(sender As Object, e As EventArgs) Handles chIncluyeIGV.CheckedChanged
        actualizaLabels()
    End Sub
    ''' <summary>
    ''' Any edit in the guide grid, such as ticking a guide, throws away TBDet and rebuilds it from
    ''' every guide whose ok column is True. Any exception is stored in msg_error and not shown.
    ''' </summary>
    Private Sub gvPrincipal_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPrincipal.CellValueChanged
        Try
            Dim tbsaldo As New DataTable
            Dim tbaux As New DataTable
            TBDet = New DataTable
            deFechaEmision.Focus()
            ' Committing TB first makes the just-edited tick visible to the Select filter below.
            TB.AcceptChanges()
            deFechaEmision.Focus()
            For Each FilaSelecionada As DataRow In TB.Select("ok='" & True & "'")
                tbsaldo = New DataTable
                tbsaldo = Kardex_BL.Listar_Todos_Detalles(FilaSelecionada("idkardex"), FilaSelecionada("idalmacen"))
                ' Detail rows of all selected guides are merged into one table. tbaux collects
                ' what has already been invoiced per guide.
                TBDet.Merge(tbsaldo)

                tbsaldo = New DataTable
                tbsaldo = Kardex_BL.ItemsFacturadosPorIDKardex(FilaSelecionada("idkardex"))
                tbaux.Merge(tbsaldo)
            Next

            ' These columns are added after the merge, so they start as DBNull on every row. If a
            ' merged table already had one of them, Add throws and the rebuild stops in the Catch.
            TBDet.Columns.Add("atender_ahora", GetType(Decimal))
            TBDet.Columns.Add("porcentaje_descuento", GetType(Decimal))
            TBDet.Columns.Add("importe", GetType(Decimal))
            TBDet.Columns.Add("flag_titulo", GetType(String))
            TBDet.Columns.Add("cantidad_atendida", GetType(Decimal))
            TBDet.Columns.Add("precio_titulo", GetType(Decimal))
            TBDet.Columns.Add("documento", GetType(String))
            For Each Fila As DataRow In TBDet.Rows
                If Not IsNothing(TBListaPrecios) AndAlso TBListaPrecios.Rows.Count > 0 Then
                    For Each item As DataRow In TBListaPrecios.Rows
                        ' Each price-list item overwrites price and discount on every row whose
                        ' codigo_padre matches its product code. This runs again for each outer
                        ' row, with the same result each time.
                        Dim filas() As DataRow = TBDet.Select("codigo_padre='" & item("codigo_producto") & "'")
                        If filas.Count > 0 Then
                            For Each filaenc As DataRow In filas
                                filaenc("precio_unitario") = item("precio")
                                filaenc("porcentaje_descuento") = item("porc_descuento")
                            Next
                        ElseIf IsDBNull(Fila("porcentaje_descuento")) Then
                            ' When a list item matches no row, the current row gets a discount of
                            ' 0, unless an earlier item already gave it one.
                            If Not IsDBNull(Fila("precio_unitario")) AndAlso Fila("precio_unitario") > 0 Then
                                Fila("importe") = Fila("cantidad") * Fila("precio_unitario")
                                Fila("porcentaje_descuento") = 0
                            Else
                                Fila("importe") = 0
                                Fila("porcentaje_descuento") = 0
                            End If
                        End If
                    Next
                    TBDet.AcceptChanges()
                Else
                    ' With no price list loaded, each line keeps its incoming price but gets an
                    ' importe and discount of 0.
                    Fila("importe") = 0
                    Fila("porcentaje_descuento") = 0
                End If
                ' Matching is by guide and line, so each line takes what was invoiced of it.
                Dim fila_aux() As DataRow = tbaux.Select("idkardex=" & Fila("idkardex") & " AND secuencia=" & Fila("secuencia"))
                ' Only the first invoiced match is used. Example: cantidad 10 with 4 already
                ' invoiced gives atender_ahora 6. With no match, the whole quantity remains to
                ' invoice.
                If fila_aux.Count > 0 Then
                    Fila("cantidad_atendida") = fila_aux(0)("cantidad_facturada")
                Else
                    Fila("cantidad_atendida") = 0
                End If

                'Saldo A Atender
                Fila("atender_ahora") = Fila("cantidad") - Fila("cantidad_atendida")
                Fila("flag_titulo") = "N"

                ' The guide's document label is copied from its header row in TB. If several
                ' header rows share the idkardex, the last one wins.
                For Each Fila_enc As DataRow In TB.Select("idkardex ='" & Fila("idkardex") & "'")
                    Fila("documento") = Fila_enc("documento")
                Next
            Next
            TBDet.AcceptChanges()

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Private Sub bbiFacturar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiFacturar.ItemClick
        Grabar_Venta()
    End Sub
    ''' <summary>
    ''' Does the same as the Facturar button, sending the save through Grabar_Venta.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Grabar_Venta()
    End Sub
    Private Sub gcPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        Ver_GR()
    End Sub
    Sub Ver_GR()
        ' A guide must be focused, and the user needs the "R" privilege for that warehouse and
        ' movement, or the usuario_id app setting must equal "Q".
        If gvPrincipal.GetFocusedRowCellValue("idkardex") > 0 Then
            If Almacen_Privilegio_BL.ValidarPrivilegios(gvPrincipal.GetFocusedRowCellValue("idalmacen"), gvPrincipal.GetFocusedRowCellValue("idmovimiento"), "R") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                ' An already open guide window is found by its Tag and brought forward instead of
                ' being opened a second time.
                For Each f1 As Form In MdiParent.MdiChildren
                    If f1.Tag = "GUIA-REMISION-" & gvPrincipal.GetFocusedRowCellValue("idkardex") Then
                        f1.Focus()
                        Exit Sub
                    End If
                Next
                ' Opens the guide editor with document code "005", with the Tag used by the lookup
                ' above, and with origenForm 3 marking bulk invoicing as the caller.
                Dim f As New ParteEdit
                f.IdRegistro = gvPrincipal.GetFocusedRowCellValue("idkardex")
                f.Codigo_Documento = "005"
                f.Tag = "GUIA-REMISION-" & gvPrincipal.GetFocusedRowCellValue("idkardex")
                f.MdiParent = MdiParent
                f.origenForm = 3 ' -> Facturacion Masiva
                f.Idmodulo = 0
                f.Show()
            Else
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
