' Invoices the ticked guides, one invoice per customer, and then groups the resulting documents
' into a credit paid in instalments (cuotas). blbFacturarLetras_ItemClick runs the whole flow. It
' saves one invoice per distinct customer through verDetalleInicio and Grabar_FAC. It then fills
' TB_Det_Cred from the documents in lstDocumento that still have a balance, and calls Grabar_Cred.
' Grabar_Cred checks the period, the detail rows and the TB_Cuota rows, asks for confirmation, and
' saves through Credito_BL.Nuevo; the new id goes into lstDocumentoCred. Actualizar_Inicio_FAC and
' Actualizar_Inicio_Letras then reload both grids filtered by those id lists, using fechaIni and
' fechaFin, which must be set first.
Imports System.Configuration
Imports Utilitarios
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

#Region "CREDITO LETRAS"


    ''' <summary>
    ''' Validates the credit built on the form and saves it as a new credit. Every failed check
    ''' shows an alert and returns before anything is saved.
    ''' </summary>
    Public Sub Grabar_Cred()
        Try

            ' Committing both tables first means the loops below read the current values as
            ' unchanged rows.
            TB_Det_Cred.AcceptChanges()
            TB_Cuota.AcceptChanges()

            '***********************   VALIDACIONES   *********************************
            Dim mes As Integer = CDate(deFechaEmision.EditValue).Year
            ' The variable mes holds the year and is passed with the month of the emission date.
            ' No credit is saved into a period that the book named by codigo_libro_letra_x_cobrar
            ' reports as "S".
            If TelviZo.BusinessLogic.Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(mes, CDate(deFechaEmision.EditValue).Month, configurationManager.AppSettings("codigo_libro_letra_x_cobrar")) = "S" Then
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If
            ' Detail lines with a zero importe are rejected.
            For Each row_det As DataRow In TB_Det_Cred.Rows
                If row_det("importe") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe del Documento a Cobrar", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next
            ' The total is passed through Format "n", so the check works on the value rounded to
            ' the culture's number format.
            If Format(Convert.ToDecimal(txtImportePed.Text), "n") <= 0 Then
                AlertControl1.Show(Me, "Error", "El Importe Total del Credito debe ser mayor a cero", "error", My.Resources.problema)
                Exit Sub
            End If
            ' Each instalment needs a non-zero amount, a non-blank document, and a due date no
            ' earlier than the emission date, compared by date only.
            For Each row As DataRow In TB_Cuota.Rows
                If row("importe") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe de la Cuota", "error", My.Resources.problema)
                    Exit Sub
                End If
                If Trim(row("documento")) = "" Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Documento de la Cuota", "error", My.Resources.problema)
                    Exit Sub
                End If
                If CDate(row("fecha_vence")).Date < CDate(deFechaEmision.EditValue).Date Then
                    AlertControl1.Show(Me, "Error", "La Fecha de Vencimiento de la Letra no puede ser menor a la Fecha del Credito", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            ' Adds up the instalments so their total can be matched against the credit total.
            Dim importe As Decimal = 0
            For Each row As DataRow In TB_Cuota.Rows
                importe = importe + row("importe")
            Next

            ' Both sides are compared as "n"-formatted text, so they must agree to the shown
            ' decimals. For example, cuotas of 333.33, 333.33 and 333.34 sum to 1000.00 and match
            ' a total of 1000.
            If Format(Convert.ToDecimal(txtImportePed.Text), "n") <> Format(importe, "n") Then
                AlertControl1.Show(Me, "Error", "Importe de la(s) Cuota(s) no cuadra con el Importe total del Credito", "error", My.Resources.problema)
                Exit Sub
            End If
            '*********************************************************************************************************

            Using Msg As New Mensaje_Confirmacion
            Msg.Titulo = "Credito"
            Msg.Mensaje = "¿Desea Grabar el Credito?"
            Msg.ShowDialog()
            Dim estado_Cliente As Integer = 0
            ' Saving goes ahead only when the dialog sets Tag to "1" and Respuesta is True; any
            ' other answer leaves without saving.
            If Msg.Tag = "1" Then
                If Msg.Respuesta = True Then
                    ' Grabar_Credito runs before the check below because the check reads
                    ' BE_Vou.Asiento_Descuadrado.
                    Grabar_Credito()

                    ' An unbalanced-entry message blocks the save only when
                    ' flag_asiento_auto_descuadrado is "N"; with any other flag value the credit
                    ' is saved anyway.
                    If Not BE_Vou.Asiento_Descuadrado = "" And configurationManager.AppSettings("flag_asiento_auto_descuadrado") = "N" Then
                        AlertControl1.Show(Me, "Error", BE_Vou.Asiento_Descuadrado, "error", My.Resources.problema)
                        Exit Sub
                    Else
                        '*****    Grabar Credito  *******
                        If estado_Cliente = 0 Then
                            'Nuevo
                            Dim resultado As Integer = Credito_BL.Nuevo(BECred, BE_Prov_Mov, BE_Vou, BE_Doc, BE_Doc_Mov)
                            ' A positive result is the new credit id.
                            If resultado > 0 Then
                                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Credito", "Ok", My.Resources.ok)
                                ' lstDocumentoCred collects the saved ids, and
                                ' Actualizar_Inicio_Letras filters the credit grid by them.
                                lstDocumentoCred.Add(resultado)
                            Else
                                AlertControl1.Show(Me, "Error", "No se grabo el Credito", "error", My.Resources.problema)
                            End If

                        Else
                            'Actualiza
                            Dim resultado As Boolean = Credito_BL.Actualiza(BECred, BE_Prov_Mov, BE_Vou, BE_Doc, BE_Doc_Mov)
                            If resultado Then
                            Else
                                AlertControl1.Show(Me, "Error", "No se actualizo el Credito", "error", My.Resources.problema)
                            End If
                        End If


                    End If
                Else
                    Exit Sub
                End If
            End If
            End Using
        Catch ex As Exception
            ' Any exception is reported in an alert, so the caller carries on as though the save
            ' had ended.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub blbFacturarLetras_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles blbFacturarLetras.ItemClick
        ' Resets the invoice id so each Grabar_FAC below starts a new record.
        _Id_Registro_FAC = 0
        Dim lstClientes As New ArrayList
        ' The guides ticked (ok) are invoiced together: one invoice for each customer, which verDetalleInicio fills with the
        ' lines of every guide ticked for that customer.
        For Each dr As DataRow In If(TB.Columns.Contains("ok"), TB.Select("ok = True"), New DataRow() {})
            ' Keeps only the first ticked row per idpersona. Two guides for the same customer
            ' therefore give one entry, and that first row supplies idpedido, idkardex and
            ' idalmacen.
            If Not lstClientes.Cast(Of DataRow).Any(Function(x) x("idpersona").Equals(dr("idpersona"))) Then lstClientes.Add(dr)
        Next

        If lstClientes.Count > 0 Then
            For i As Integer = 0 To lstClientes.Count - 1
                Dim dr As DataRow = lstClientes(i)
                Dim idpedido As Integer = Convert.ToInt32(dr("idpedido"))
                Dim idkardex As Integer = Convert.ToInt32(dr("idkardex"))
                Dim idalmacen As Integer = Convert.ToInt32(dr("idalmacen"))

                ' Loads this customer's lines into the form. Grabar_FAC relies on this running
                ' first.
                verDetalleInicio(idpedido, idkardex, idalmacen)
                ' Each invoice takes the currently selected series. Serie_Next then advances
                ' _Id_Serie, and it is written back so the next customer gets the next number.
                _Id_Serie = cbSerie.EditValue
                Grabar_FAC()
                Serie_Next(_Id_Serie)
                cbSerie.EditValue = _Id_Serie
            Next
        End If

        ' The credit is only built when days, frequency and number of letras are all positive and
        ' at least one document id is listed.
        If Convert.ToDecimal(txtDias.Text) > 0 And Convert.ToDecimal(txtFrecuencia.Text) > 0 And Convert.ToDecimal(txtCantidadLetra.Text) > 0 And lstDocumento.Count > 0 Then

            Dim where As String = ""
            Dim filtro As String = " 1=1 "
            Dim filtroAdicional As String = ""

            ' Keeps only documents still owing. A document passes when its total, minus the
            ' guarantee fund and minus the detraction (skipped when flag_autodetraccion is 'S'),
            ' exceeds the payments recorded in movimiento_documento, leaving out detraction and
            ' guarantee-fund movements.
            where = "AND (ABS(ISNULL(a.importe_total,0.0)) - ABS(ISNULL(a.importe_fondo_garantia,0.0)) - (CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.importe_detraccion,0.0)) END)) > (ABS(ISNULL((SELECT CASE WHEN a.codigo_moneda='01' THEN SUM(y.importe_mn) ELSE SUM(y.importe_me) END FROM movimiento_documento y WHERE y.idtransaccion=a.idtransaccion AND ISNULL(y.flag_detraccion,'N')<>'S' AND ISNULL(y.flag_fondo_garantia,'N')<>'S'),0.0))) "
            ' Both branches give the same "in(...)" clause. Several ids are joined with commas and
            ' the trailing comma is cut off.
            If lstDocumento.Count > 1 Then
                Dim listaIds As String = ""
                For Each idDoc As Integer In lstDocumento
                    listaIds = listaIds & idDoc.ToString & ","
                Next
                where = where & " AND a.idtransaccion in(" & listaIds.Substring(0, listaIds.Length - 1) & ") "
            Else
                For Each idDoc As Integer In lstDocumento
                    where = where & " AND a.idtransaccion in(" & idDoc.ToString & ") "
                Next
            End If

            ' Document code '006' is excluded. When a credit currency is chosen, only documents in
            ' that currency are returned.
            Dim resultados As DataRow() = Documento_Transaccion_BL.Listar_Todos_Cabecera(Date.MinValue, Date.MinValue, filtro & " " & where & " AND a.codigo_documento<>'006' " & IIf(cbMoneda.EditValue <> "", "AND a.codigo_moneda='" & cbMoneda.EditValue & "'", "") & " " & filtroAdicional, Date.MinValue, False, True, False, True, False).Select("", "")
            For Each row As DataRow In resultados

                ' Skips documents that already have a detail line, so running this again does not
                ' add duplicates.
                Dim filas() As DataRow = TB_Det_Cred.Select("no_registrado='N' AND idtransaccion='" & row("idtransaccion") & "'")
                If filas.Length = 0 Then
                    Dim dr As DataRow = TB_Det_Cred.NewRow
                    ' The sequence continues from the current row count, so a table with 3 rows
                    ' gives this row 4.
                    dr("secuencia") = TB_Det_Cred.Rows.Count + 1
                    dr("partida") = ""
                    dr("codigo_concepto") = 0
                    dr("cuenta") = ""
                    dr("tipo_persona") = row("tipo_persona")
                    dr("idpersona") = row("idpersona")
                    dr("persona") = row("persona")
                    dr("glosa") = row("glosa")
                    dr("tipo_cambio") = row("tipo_cambio")
                    dr("codigo_documento") = row("codigo_documento")
                    dr("documento") = row("documento")
                    dr("doc") = row("doc")
                    dr("idprovision") = 0

                    dr("codigo_moneda") = row("codigo_moneda")
                    dr("centro_costo") = ""
                    ' Credit notes go on the debit side (D); every other document goes on the
                    ' credit side (H).
                    If row("flag_notacredito") = "S" Then
                        dr("dh") = "D"
                    Else
                        dr("dh") = "H"
                    End If

                    ' The amounts are set only when cbMoneda is "02" or "01". With any other
                    ' value, importe, dtc and the totals are left unset on the new row.
                    If cbMoneda.EditValue = "02" Then
                        If row("codigo_moneda") = "02" Then

                            dr("importe") = row("importe_saldo_total_dolares")
                            dr("dtc") = 0.0
                            dr("total_soles") = row("importe_saldo_total_dolares") * row("tipo_cambio")
                            dr("total_dolares") = row("importe_saldo_total_dolares")

                        Else

                            ' A document in the other currency is converted into the credit's
                            ' currency at the document's own exchange rate.
                            dr("importe") = row("importe_saldo_total_soles") / row("tipo_cambio")
                            ' dtc is the exchange difference between converting at the form's
                            ' current rate and at the document's rate. For example, a balance of
                            ' 370 at rate 3.70 gives 100.00; at a current rate of 3.75 it gives
                            ' 98.67, so dtc is -1.33.
                            dr("dtc") = CDec(Format(row("importe_saldo_total_soles") / txtTipoCambio.EditValue, "n") - Format(row("importe_saldo_total_soles") / row("tipo_cambio"), "n"))
                            dr("total_soles") = row("importe_saldo_total_soles")
                            dr("total_dolares") = row("importe_saldo_total_soles") / row("tipo_cambio")

                        End If
                    ElseIf cbMoneda.EditValue = "01" Then

                        If row("codigo_moneda") = "01" Then

                            dr("importe") = row("importe_saldo_total_soles")
                            dr("dtc") = 0.0
                            dr("total_soles") = row("importe_saldo_total_soles")
                            dr("total_dolares") = row("importe_saldo_total_soles") / row("tipo_cambio")

                        Else

                            ' A "02" document in a "01" credit is multiplied by the document's
                            ' rate.
                            dr("importe") = row("importe_saldo_total_dolares") * row("tipo_cambio")
                            ' For example, a balance of 100 at rate 3.70 gives 370.00; at a
                            ' current rate of 3.75 it gives 375.00, so dtc is 5.00.
                            dr("dtc") = CDec(Format(row("importe_saldo_total_dolares") * txtTipoCambio.EditValue, "n") - Format((row("importe_saldo_total_dolares") * row("tipo_cambio")), "n"))
                            dr("total_soles") = row("importe_saldo_total_dolares") * row("tipo_cambio")
                            dr("total_dolares") = row("importe_saldo_total_dolares")

                        End If
                    End If

                    ' Marks the line with the same no_registrado value that the duplicate check
                    ' above looks for.
                    dr("no_registrado") = "N"
                    dr("analitico") = row("numero_identidad")
                    dr("codigo") = ""
                    dr("descripcion") = ""
                    dr("tipo") = ""
                    dr("idanexo") = 0
                    dr("anexo") = ""
                    dr("fecha_emision") = row("fecha_documento")
                    dr("idtransaccion") = row("idtransaccion")
                    dr("idproyecto") = row("idproyecto")
                    dr("proyecto") = row("proyecto")

                    dr("area_trabajo") = 0
                    dr("area_trabajo_nombre") = ""
                    dr("area_trabajo_gasto_aprobacion") = 0
                    dr("area_trabajo_gasto_aprobacion_nombre") = ""
                    dr("codigo_usuario_gasto_aprobacion") = ""

                    TB_Det_Cred.Rows.Add(dr)
                End If
            Next
            TB_Det_Cred.AcceptChanges()

            ' Grabar_Cred runs its own checks, so a blocked or cancelled save still lets the grids
            ' below refresh.
            Grabar_Cred()

            ' Both refresh methods query with these dates, so they must be set before the calls
            ' below.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            Actualizar_Inicio_FAC()
            Actualizar_Inicio_Letras()

            '            ****          *************
            '*******          Creditos/Letras             *****
            '*******                       ********
        End If

        AddHandler busDocumento.Actualizado, AddressOf busDocumento_Actualizado
    End Sub
#End Region

#Region "Funciones de Inicio"


    ''' <summary>
    ''' Reloads the invoice grid with the headers of the documents in lstDocumento.
    ''' </summary>
    Public Sub Actualizar_Inicio_FAC()
        Try

            Dim where As String = "1=1 "


            ' A sucursal id above zero limits the list to that branch; zero or less leaves it
            ' unfiltered.
            Dim id_sucursal As Integer = ConfigurationManager.AppSettings("idsucursal")

            ' With an empty lstDocumento no id clause is added, and the query is bounded only by
            ' the dates and the filters below.
            If lstDocumento.Count > 1 Then
                Dim listaIds As String = ""
                For Each idDoc As Integer In lstDocumento
                    listaIds = listaIds & idDoc.ToString & ","
                Next
                where = where & " AND a.idtransaccion in(" & listaIds.Substring(0, listaIds.Length - 1) & ") "
            Else
                For Each idDoc As Integer In lstDocumento
                    where = where & " AND a.idtransaccion in(" & idDoc.ToString & ") "
                Next
            End If

            ' When busDocumento has a code, only document codes '001' and '063' are listed.
            where = where & IIf(busDocumento.Codigo = String.Empty, "", " and a.codigo_documento In('001','063') ")
            where = where & IIf(id_sucursal > 0, " and a.idsucursal=" & id_sucursal, "")

            TB_FACLst = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, where)

            ' Unticks every row, then commits, so the grid starts with nothing selected and no
            ' pending changes.
            For Each row As DataRow In TB_FACLst.Rows
                row("ok") = False
            Next
            TB_FACLst.AcceptChanges()

            GridControl2.DataSource = TB_FACLst
            gcFactura.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", ex.Message, "error", My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the credit grid with the credits whose ids are in lstDocumentoCred.
    ''' </summary>
    Public Sub Actualizar_Inicio_Letras()
        Try
            Dim where As String = "1=1 "

            ' The clause replaces the initial "1=1 " instead of adding to it, so the text passed
            ' on starts with "AND".
            If lstDocumentoCred.Count = 1 Then
                where = "AND a.idcredito = " & lstDocumentoCred(0).ToString & " "
            Else
                ' When lstDocumentoCred is empty, Substring is called with length -1 and throws.
                ' The catch then shows that message and the grid is left as it was.
                Dim listaIds As String = ""
                For Each idDoc As Integer In lstDocumentoCred
                    listaIds = listaIds & idDoc.ToString & ","
                Next
                where = " AND a.idcredito in(" & listaIds.Substring(0, listaIds.Length - 1) & ") "
            End If

            TB_CredLst = Credito_BL.Listar_Todos_Cabecera_CRED(fechaIni, fechaFin, where)
            TB_CredLst.AcceptChanges()
            GridControl1.DataSource = TB_CredLst
            gcLetra.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", ex.Message, "error", My.Resources.problema)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Opens the instalment viewer on the same TB_Cuota table, so edits made there apply to the
    ''' rows Grabar_Cred checks.
    ''' </summary>
    Private Sub btnVerCuotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerCuotas.Click
        If TB_Cuota.Rows.Count > 0 Then
            Dim frm As New GuiasMasivaLtCuotas
            frm.TB = TB_Cuota
            frm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "Este pedido no tiene para generar Letras", My.Resources.problema)
        End If
    End Sub

End Class
