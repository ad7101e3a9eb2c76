' Prints the comodato liquidation report for the selected distribution order and runs the
' collection (cobranza) tab of the liquidation form. Clicking the tab control switches which
' toolbar buttons show and, on the collection tab, loads the seller's credit documents into the
' shared TBCobranza table bound to gvCobranza. Grid edits are copied to every TBCobranza row with
' the same iddocumento. The collection button asks for confirmation, turns every checked row into
' a movement, registers them in one batch and then reloads the grid. The print button picks
' imprimir("N") or the comodato report by Codigo_documento.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports Reportes.Win

Partial Public Class LiquidacionesTalratro
    Inherits DevExpress.XtraEditors.XtraForm

    '' Cobranza

    Public Sub imprimirComodato()
        Dim dts As New DataSet
        Dim row As DataRow
        Dim rpt As RPTLiquidacionComodato
        Dim cajas As Integer = 0
        Dim swpresentacion As Boolean = False
        Dim TBliquidacionComodato As New DataTable

        ' The report dataset comes from the business layer with its table shape already defined;
        ' table 0 is filled here row by row instead of being queried by the report.
        dts = OrdenDistribucion_BL.RPTLiquidacionComodato()
        TBliquidacionComodato = Comodato_BL.liquidacionComodatoPrint(CInt(cboOrdenDistribucion.Codigo))

        For Each dr As DataRow In TBliquidacionComodato.Rows
            row = dts.Tables(0).NewRow
            row.Item("empresa_rs") = Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
            row.Item("empresa_ruc") = Configuration.ConfigurationManager.AppSettings("ruc_empresa")
            row.Item("iddistribucion") = cboOrdenDistribucion.Codigo
            ' The distribution date is taken from the first row of the order combo's table, so
            ' every report row carries the same date.
            row.Item("fecha_distribucion") = cboOrdenDistribucion.Tabla.Rows(0).Item("fecha_emision")
            row.Item("vendedor") = cboVendedores.Descripcion
            row.Item("persona") = dr.Item("persona")
            row.Item("fecha_emision") = dr.Item("fecha_emision")
            row.Item("numero_documento") = dr.Item("documento")
            row.Item("codigo_producto") = dr.Item("codigo_producto")
            row.Item("producto") = dr.Item("producto")
            row.Item("unidad_medida") = dr.Item("unidad_medida")
            row.Item("categoria") = dr.Item("categoria")


            Dim cajasL As Decimal = 0
            Dim botellasL As Decimal = 0
            ' Unit "04" is used directly as a box count. Any other unit is split into boxes and
            ' loose bottles using the factors of its non-default presentations.
            If dr.Item("codigo_unimed") <> "04" Then
                ' TBPresentaciones is a form-level field, so this call replaces whatever table it
                ' held before.
                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(CStr(dr.Item("codigo_unimed")))
                ' When the unit has no presentations, cajas and botellas are never assigned for
                ' this row.
                If TBPresentaciones.Rows.Count > 0 Then
                    For Each drD As DataRow In TBPresentaciones.Rows
                        If drD.Item("flag_predeterminado") <> "S" Then
                            ' Boxes add up over every non-default presentation, but bottles are
                            ' overwritten, so only the last presentation's remainder is kept. For
                            ' example, cantidad 30 with factor 12 gives cajasL 2.5, which Fix cuts
                            ' to 2 boxes, and 30 Mod 12 gives 6 bottles.
                            cajasL = cajasL + (dr.Item("cantidad") / drD.Item("factor_alm_multiplica_por"))
                            botellasL = dr.Item("cantidad") Mod drD.Item("factor_alm_multiplica_por")
                        End If
                    Next
                    row.Item("cajas") = Fix(cajasL)
                    row.Item("botellas") = botellasL
                End If
            Else
                row.Item("cajas") = dr.Item("cantidad")
                row.Item("botellas") = 0
            End If
            dts.Tables(0).Rows.Add(row)
        Next

        ' Rows are committed before binding, so the report sees them as unchanged rows; the
        ' report's own connection string is still set from General.Conexion.
        dts.Tables(0).AcceptChanges()
        rpt = New RPTLiquidacionComodato
        rpt.SqlConnection1.ConnectionString = General.Conexion()
        rpt.DataSource = dts
        rpt.ShowPreview()

    End Sub
    Private Sub btnImprimirLiquidacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirLiquidacion.ItemClick
        ' Only document code "001" uses the regular imprimir path with "N". Every other code
        ' prints the comodato liquidation.
        Select Case Codigo_documento
            Case "001"
                imprimir("N")
            Case Else
                Me.imprimirComodato()
        End Select
    End Sub
    ''' <summary>
    ''' This runs on a click of the tab control, not on a page change. cobranzaSW records which tab
    ''' is active for the rest of the form.
    ''' </summary>
    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            btnImprimirLiquidacion.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnImprirmir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnCobranza.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnMovimientos.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnDocumento.Enabled = True
            btnEditar.Enabled = True
            btnAnular.Enabled = True
            btnActualizar.Enabled = True
            btnAprobar.Enabled = True
            cobranzaSW = False
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            btnImprimirLiquidacion.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnImprirmir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnCobranza.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' btnEditar is left as it was when the collection tab opens, unlike the other edit
            ' buttons.
            btnDocumento.Enabled = False
            btnMovimientos.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnAprobar.Enabled = False
            cobranzaSW = True
            ' The collection grid is rebuilt from the database each time its tab is clicked, which
            ' drops any unsaved checks or amounts.
            actualizaCobranza()
        End If
    End Sub
    Private Sub GridView2_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvCobranza.CellValueChanged
        Dim columnName As String = e.Column.FieldName
        If columnName = "ok" Then
            If CBool(e.Value) = True Then
                ' A document can show up as several TBCobranza rows, so an edit on the focused row
                ' is copied to every row with the same iddocumento. The id is put into the filter
                ' without quotes, so it must be numeric.
                Dim Rows() As DataRow = TBCobranza.Select("iddocumento=" & gvCobranza.GetFocusedRowCellValue("iddocumento"))
                For it = 0 To Rows.Length - 1
                    Dim row As DataRow = Rows(it)
                    row.Item(("ok")) = True
                    row.Item(("acuenta")) = gvCobranza.GetFocusedRowCellValue("acuenta")
                Next
            Else
                Dim Rows() As DataRow = TBCobranza.Select("iddocumento=" & gvCobranza.GetFocusedRowCellValue("iddocumento"))
                For it = 0 To Rows.Length - 1
                    Dim row As DataRow = Rows(it)
                    row.Item(("ok")) = False
                    ' Unchecking a document also clears its amount, so cobranza never posts a
                    ' leftover value for it.
                    row.Item(("acuenta")) = 0
                Next
            End If
        ElseIf columnName = "acuenta" Then
            ' An amount of zero or less changes nothing. A positive amount checks the document
            ' automatically.
            If Val(e.Value) > 0 Then
                Dim Rows() As DataRow = TBCobranza.Select("iddocumento=" & gvCobranza.GetFocusedRowCellValue("iddocumento"))
                For it = 0 To Rows.Length - 1
                    Dim row As DataRow = Rows(it)
                    row.Item(("ok")) = True
                    row.Item(("acuenta")) = gvCobranza.GetFocusedRowCellValue("acuenta")
                Next

                ' If the focused row has no reference, the first non-empty reference found among
                ' its sibling rows is copied to all of them.
                If gvCobranza.GetFocusedRowCellValue("documento_referencia") = "" Then
                    For Each dr As DataRow In Rows
                        If dr.Item("documento_referencia") <> "" Then
                            Dim RowsRef() As DataRow = TBCobranza.Select("iddocumento=" & gvCobranza.GetFocusedRowCellValue("iddocumento"))
                            For it = 0 To RowsRef.Length - 1
                                Dim row As DataRow = RowsRef(it)
                                row.Item(("documento_referencia")) = dr.Item("documento_referencia")
                            Next
                        End If
                    Next
                End If
            End If
        ElseIf columnName = "documento_referencia_cobranza" Then
            Dim Rows() As DataRow = TBCobranza.Select("iddocumento=" & gvCobranza.GetFocusedRowCellValue("iddocumento"))
            For it = 0 To Rows.Length - 1
                Dim row As DataRow = Rows(it)
                row.Item(("documento_referencia_cobranza")) = gvCobranza.GetFocusedRowCellValue("documento_referencia_cobranza")
            Next
        ElseIf columnName = "fecha_cobranza" Then
            Dim Rows() As DataRow = TBCobranza.Select("iddocumento=" & gvCobranza.GetFocusedRowCellValue("iddocumento"))
            For it = 0 To Rows.Length - 1
                Dim row As DataRow = Rows(it)
                row.Item(("fecha_cobranza")) = gvCobranza.GetFocusedRowCellValue("fecha_cobranza")
            Next
        End If

        ' Changes are committed at once so the table holds no pending edits, then the grid
        ' refreshes the focused row.
        TBCobranza.AcceptChanges()
        gvCobranza.UpdateCurrentRow()
    End Sub

    Private Sub btnCobranza_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCobranza.ItemClick
        Dim frm As New Mensaje_Confirmacion
        frm.Titulo = "Cobranza"
        frm.Mensaje = "¿Esta seguro de aplicar esta cobranza a los documentos selecionados?"
        frm.ShowDialog()
        If frm.Respuesta = True Then
            Me.cobranza()
        End If
    End Sub
    Public Sub cobranza()
        Try

            Dim TBmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)
            Dim Movimiento As Documento_Transaccion_BE.MovimientoBE
            ' CStr(True) gives "True", so this selects every row whose ok column is checked.
            For Each row As DataRow In TBCobranza.Select("ok='" & CStr(True) & "'")
                Movimiento = New Documento_Transaccion_BE.MovimientoBE
                ' A single checked row without a collection date stops the whole run before
                ' anything is sent, so none of the built movements are registered.
                If IsDBNull(row("fecha_cobranza")) Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar una Fecha de Cobranza.", "", My.Resources.problema)
                    Exit Sub
                End If

                ' Bank and account are fixed at "000" because these collections are not tied to a
                ' bank account.
                Movimiento.codigo_banco = "000"
                Movimiento.codigo_moneda = CStr(row("codigo_moneda"))
                Movimiento.cuenta_banco = "000"
                Movimiento.importe = CDec(row("acuenta"))
                Movimiento.iddistribucion = CInt(cboOrdenDistribucion.Codigo)
                Movimiento.fecha = Now
                Movimiento.idtransaccion = CInt(row("idtransaccion"))
                Movimiento.tipo_cambio = CDec(row("tipo_cambio"))
                Movimiento.codigo_estado = "01"
                Movimiento.flag_cancelacion_auto = "N"
                Movimiento.flag_pos = "N"
                Movimiento.idauditoria = CInt(row("idauditoria"))
                Movimiento.importe_mn = CDec(row("acuenta"))
                ' The local amount is the entered acuenta, and the foreign amount divides it by
                ' the row's rate. For example, 350 at tipo_cambio 3.5 gives importe_me 100. A zero
                ' rate makes this throw, which lands in the Catch.
                Movimiento.importe_me = CDec(row("acuenta") / row("tipo_cambio"))
                Movimiento.codigo_forma_pagoventa = CStr(row("codigo_forpag"))
                Movimiento.flag_predeterminado = "N"
                Movimiento.documento_referencia = CStr(row("documento_referencia_cobranza"))
                Movimiento.fecha_cobranza = CStr(IIf(IsDBNull(row("fecha_cobranza")), "", row("fecha_cobranza")))
                ' Each checked row becomes its own movement, including rows that share an
                ' iddocumento and were checked together by the grid handler.
                TBmovimiento.Add(Movimiento)
            Next

            ' All movements go to the business layer in one call. A False result shows no message
            ' and leaves the grid as it is.
            If CBool(Documento_Transaccion_BL.registraMovimientos(TBmovimiento)) Then
                AlertControl1.Show(Me, "Éxito", "Se registraron los datos correctamente.", "", My.Resources.ok)
                actualizaCobranza()
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub actualizaCobranza()
        Try


            Dim codigo_forpag As String = ""
            ' No seller selected (Val gives 0) leaves TBCobranza and the grid untouched.
            If Val(cboVendedores.Codigo) = 0 Then Exit Sub

            Dim tb_FormaPago As DataTable
            tb_FormaPago = FormaPagoBL.listarTodos()

            Dim Rows() As DataRow = tb_FormaPago.Select("flag_credito='S'")

            ' If several payment methods are marked as credit, the last one wins. If none are, the
            ' filter below matches an empty codigo_forpag.
            For Each row As DataRow In Rows
                codigo_forpag = CStr(row("codigo_forpag"))
            Next

            ' The filter is sent as raw SQL, so the payment code has its quotes doubled and the
            ' seller id is forced to a number before being joined in.
            Dim codigoForpagSql As String = codigo_forpag.Replace("'", "''")
            Dim idvendedorSql As String = CLng(Val(cboVendedores.Codigo)).ToString()

            TBCobranza = Nothing
            ' With chkCancelados checked, only state '05' is excluded, so documents in state '12'
            ' are listed too. Otherwise both are hidden.
            If CBool(chkCancelados.EditValue) = True Then
                TBCobranza = Documento_Transaccion_BL.liquidacionVentas("a.codigo_estado not in ('05') and a.codigo_forpag='" & codigoForpagSql & "' and j.idvendedor=" & idvendedorSql)
            Else
                TBCobranza = Documento_Transaccion_BL.liquidacionVentas("a.codigo_estado not in ('12','05') and a.codigo_forpag='" & codigoForpagSql & "' and j.idvendedor=" & idvendedorSql)
            End If

            ' ok and acuenta are columns used only by this form. They are added to the fetched
            ' table so the grid can hold the user's selection and amount.
            Dim column As DataColumn = New DataColumn()
            column.DataType = System.Type.GetType("System.Boolean")
            column.ColumnName = "ok"
            TBCobranza.Columns.Add(column)
            TBCobranza.AcceptChanges()

            column = New DataColumn()
            column.DataType = System.Type.GetType("System.Decimal")
            column.ColumnName = "acuenta"
            TBCobranza.Columns.Add(column)
            TBCobranza.AcceptChanges()

            ' Every row starts unchecked with zero amount, so cobranza posts nothing until the
            ' user marks rows.
            For Each row As DataRow In TBCobranza.Rows
                row("ok") = False
                row("acuenta") = 0
            Next

            gcCobranza.DataSource = TBCobranza
            gvCobranza.BestFitColumns()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub GridView2_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvCobranza.ShowingEditor
        If gvCobranza.GetFocusedRowCellValue("acuenta") <= 0 Then
        End If
    End Sub

End Class
