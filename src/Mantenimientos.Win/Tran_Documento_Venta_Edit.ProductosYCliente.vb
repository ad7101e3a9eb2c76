' Keeps the product grid, customer, warehouse and related lookups of the sales-document edit form
' in step as the user edits. Header events (document, customer, warehouse, vendor, series) reload
' lookup sources, set filters and fill defaults. Grid and checkbox events rewrite rows of TB, then
' call Actualizar_Labels to refresh the totals. movimientoDocumento turns the rows of Tabla_FPV
' into entities kept in BEmovimiento. Some state is shared across handlers: busCliente_Actualizado
' fills BECanalCliente, which SetearCanal reads, and personaliza_grilla adds the cajas and
' botellas columns that the quantity recalculation uses.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Binds the motives for the selected document type, limited to codigo_estado '01', and picks a
    ''' default only when the record is new.
    ''' </summary>
    Public Sub traerMotivos()
        Try
            TBMotivos = Documento_BL.traerMotivos(busDocumento.Codigo, "codigo_estado='01'")
            cboMotivo.Properties.DataSource = (TBMotivos)

            If Id_Registro = 0 Then
                Select Case General.CredencialSistema
                    Case General.eCredencial.enmSistemaTerceros
                        ' Each matching row overwrites EditValue, so the last flagged motive wins;
                        ' if nothing matches, the combo keeps its current value.
                        Dim array() As DataRow = TBMotivos.Select("FLAG_CONTRA_OD='S'")
                        For Each row As DataRow In array
                            cboMotivo.EditValue = row.Item("codigo_motivo")
                        Next
                    Case Else
                        For Each row As DataRow In TBMotivos.Select("FLAG_PREDETERMINADO='S'")
                            cboMotivo.EditValue = row.Item("codigo_motivo")
                        Next
                End Select
            End If

        Catch ex As Exception
            ' Errors are shown in an alert and not rethrown, so the combo may be left without a
            ' data source.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Ver_Asiento()
        ' Opens the accounting entry only when both the document and its voucher are already saved
        ' (ids above zero).
        If _Id_Registro > 0 And IdVoucher > 0 Then
            ' Reuses an open MDI child whose Tag matches the one assigned to new voucher forms
            ' below, so one voucher never opens twice.
            For Each f As Form In MdiParent.MdiChildren
                If f.Tag = "ASIENTO-" + CStr(IdVoucher) Then
                    f.Focus()
                    Exit Sub
                End If
            Next

            Dim frm As New Tran_Voucher_Edit()
            frm.Id_Registro = IdVoucher
            ' The accounting period comes from the issue date, e.g. a date in March gives
            ' Mes_Contable 3 of that year.
            frm.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            frm.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            frm.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_venta") ' Libro Ventas
            frm.Tag = "ASIENTO-" + CStr(IdVoucher)
            frm.MdiParent = MdiParent
            frm.Show()
        End If
    End Sub

    Public Sub Cliente()
        Dim f As New ClienteEdit
        f.ShowDialog()
        ' A positive Id_Registro after the modal closes means a customer was saved; it is pushed
        ' into the lookup and focus moves on to the currency.
        If f.Id_Registro > 0 Then
            busCliente.Codigo = f.Id_Registro
            cbMoneda.Focus()
        Else
            busCliente.Focus()
        End If
    End Sub
    Public Sub personaliza_grilla()
        ' In third-party mode the single quantity column is replaced by boxes and bottles. TB must
        ' not already hold these columns, because Columns.Add throws on a duplicate name.
        If General.CredencialSistema = General.eCredencial.enmSistemaTerceros Then
            ColCantidad.Visible = False
            ColCajas.Visible = True
            ColBotellas.Visible = True
            Dim dc As New DataColumn
            dc.DataType = System.Type.GetType("System.Int32")
            dc.ColumnName = "cajas"
            TB.Columns.Add(dc)
            TB.AcceptChanges()

            dc = New DataColumn
            dc.DataType = System.Type.GetType("System.Int32")
            dc.ColumnName = "botellas"
            TB.Columns.Add(dc)
            TB.AcceptChanges()
        End If
    End Sub
    Public Sub movimientoDocumento()
        Dim entidadMovimiento As New Documento_Transaccion_BE.MovimientoBE
        Dim LM As New List(Of Documento_Transaccion_BE.MovimientoBE)
        Dim numMovimiento As Integer = 0
        ' BEmovimiento is reset first, so an empty Tabla_FPV leaves it as an empty list.
        BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
        If Tabla_FPV.Rows.Count > 0 Then
            Dim trow As New DataTable
            ' trow copies the schema and is cleared every pass, so it holds exactly the current
            ' row when passed to Util.llenaEntidad.
            trow = Tabla_FPV.Clone
            For Each row As DataRow In Tabla_FPV.Rows
                entidadMovimiento = New Documento_Transaccion_BE.MovimientoBE
                numMovimiento += 1
                trow.Clear()
                row.Item("idtransaccion") = Id_Registro
                ' Each row is stamped with the document, distribution (0 when none is chosen),
                ' audit id and a 1-based sequence; three rows get movimiento 1, 2 and 3.
                row.Item("iddistribucion") = IIf(cboOrdenDistribucion.Codigo = Nothing, 0, cboOrdenDistribucion.Codigo)
                row.Item("idauditoria") = IdAuditoria
                row.Item("movimiento") = numMovimiento
                ' The stamped values are committed before ImportRow copies the row's values and
                ' state into trow.
                Tabla_FPV.AcceptChanges()
                trow.ImportRow(row)

                Util.llenaEntidad(entidadMovimiento, trow)

                LM.Add(entidadMovimiento)
            Next
            BEmovimiento = LM
        End If
    End Sub
    Public Sub productos()

        ' Documents created from a consignment cannot receive new items.
        If chkConsignacion.EditValue = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede agregar nuevos items a un documento generado desde una consignación.", "", My.Resources.problema)
        Else

            ' The header is validated only before the first item is added; once the grid has rows,
            ' adding goes ahead directly.
            If TB.Rows.Count = 0 Then
                If Validar_Cabecera() = True Then
                    No_Registrado(False)
                    ' Recursion repeats item entry for as long as agregarVarios is still True
                    ' after No_Registrado returns.
                    If agregarVarios = True Then
                        productos()
                    End If
                End If
            Else
                No_Registrado(False)
                If agregarVarios = True Then
                    productos()
                End If
            End If
        End If
    End Sub
    Private Sub btnAgregarVarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarVarios.ItemClick
        ' The header is validated up front so multi-add mode never starts on an invalid header.
        If Not Validar_Cabecera() Then
            Exit Sub
        End If

        agregarVarios = True
        productos()
    End Sub

    Private Sub busCliente_Actualizado(Valor As String) Handles busCliente.Actualizado
        ' A document type must be chosen first, because later steps read
        ' busDocumento.Tabla.Rows(0).
        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe Seleccionar un Documento", My.Resources.problema)
            busDocumento.Focus()
            Exit Sub
        End If
        If Val(busCliente.Codigo) > 0 Then

            ' The customer's channel is kept for SetearCanal, which applies it when the warehouse
            ' is flagged flag_cd.
            BECanalCliente = Persona_BL.traerCanalCliente(busCliente.Codigo)

            ' For credit or debit notes, the reference-document lookup is limited to this
            ' customer's documents that are not themselves notes.
            If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Or busDocumento.Tabla.Rows(0).Item("flag_notadebito") = "S" Then
                busDocRef.Filtro = "ISNULL(b.flag_notacredito,'N')<>'S' AND ISNULL(b.flag_notadebito,'N')<>'S' AND D.tipo_persona=1 AND a.idpersona='" & busCliente.Codigo & "'"
            End If
            If IsNothing(TBPercepciones) = False AndAlso TBPercepciones.Rows.Count > 0 Then
                ' Perception percentage and base fall back to 0 when the columns are DBNull.
                txtPorcPercepcion.EditValue = IIf(IsDBNull(TBPercepciones.Rows(0).Item("porc_percepcion_normal")) = True, 0, TBPercepciones.Rows(0).Item("porc_percepcion_normal"))
                base_percepcion = IIf(IsDBNull(TBPercepciones.Rows(0).Item("base_percepcion")) = True, 0, TBPercepciones.Rows(0).Item("base_percepcion"))
            End If

            If _Id_Registro = 0 Then
                ' Only new documents take the channel from the customer; a customer with idcanal 0
                ' gets a prompt to choose one instead.
                If busCliente.Tabla.Rows(0).Item("idcanal") = 0 Then
                    AlertControl1.Show(Me, "Canal sin Asignar", "Seleccione un Canal", "Ok", My.Resources.warning)
                Else
                    cboCanal.Codigo = busCliente.Tabla.Rows(0).Item("idcanal")
                End If
            End If
        End If
    End Sub
    Private Sub SetearCanal()
        Dim row As DataRowView = busAlmacen.GetSelectedDataRow
        If row IsNot Nothing Then
            If row("flag_cd") = "S" Then
                ' BECanalCliente is set only after a customer is chosen in busCliente_Actualizado.
                cboCanal.Codigo = BECanalCliente.Idcanal
            End If
        End If


    End Sub

    Private Sub txtDescuentoGlobal_EditValueChanged(sender As Object, e As EventArgs) Handles txtDescuentoGlobal.EditValueChanged
        Actualizar_Labels()
    End Sub

    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        ' Editing boxes or bottles recomputes cantidad for every grid row that has the focused
        ' product code.
        If e.Column.FieldName = "botellas" Or e.Column.FieldName = "cajas" Then
            For Each row As DataRow In TB.Select("codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                Dim cantidad As Decimal = 0
                If General.CredencialSistema = General.eCredencial.enmSistemaTerceros Then
                    ' Units other than '04' convert through their presentations. The default
                    ' presentation adds bottles, each other one adds boxes times its factor
                    ' rounded to whole units. With 2 boxes, factor 12 and 5 bottles, cantidad is
                    ' 24 + 5 = 29.
                    If row.Item("codigo_unimed") <> "04" Then
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row.Item("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then

                            For Each x As DataRow In TBPresentaciones.Rows
                                If x!flag_predeterminado = "S" Then
                                    cantidad += IIf(IsDBNull(row.Item("botellas")), 0, row.Item("botellas"))
                                Else
                                    cantidad += Format(IIf(IsDBNull(row.Item("cajas")), 0, row.Item("cajas")) * x!factor_alm_multiplica_por, 0)
                                End If
                            Next
                        End If
                    Else
                        ' Unit '04' counts boxes directly as the quantity.
                        cantidad = IIf(IsDBNull(row.Item("cajas")), 0, row.Item("cajas"))
                    End If
                Else
                    cantidad = row.Item("cantidad")
                End If
                row.Item("cantidad") = cantidad
            Next
            TB.AcceptChanges()
            Actualizar_Labels()

        ElseIf e.Column.FieldName = "flag_titulo" Then
            For Each row As DataRow In TB.Select("codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                row.Item("flag_titulo") = e.Value
                ' Marking an item free moves its price to precio_titulo, zeroes the unit price and
                ' records it in the glosa, e.g. 12.5 gives "TRANSF. GRATUITA(12.50)". Clearing the
                ' mark reverses this.
                row.Item("glosa") = IIf(e.Value = "S", "TRANSF. GRATUITA(" & Format(row.Item("precio_unitario"), "0.00") & ")", "")
                If e.Value = "S" Then
                    row.Item("precio_titulo") = row.Item("precio_unitario")
                    row.Item("precio_unitario") = 0
                Else
                    row.Item("precio_unitario") = row.Item("precio_titulo")
                    row.Item("precio_titulo") = 0
                End If

            Next

            TB.AcceptChanges()
            gvDetalle.BestFitColumns()

            Actualizar_Labels()
        Else
            Actualizar_Labels()
        End If
    End Sub

    Private Sub GridView2_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanging

        ' Refreshes the totals while a cell is still being typed, not only once the edit is
        ' committed.
        Actualizar_Labels()
    End Sub

    Private Sub chkTransferenciaGratuita_EditValueChanged(sender As Object, e As EventArgs) Handles chkTransferenciaGratuita.EditValueChanged
        ' Applies the free-transfer state to every row at once.
        For Each row As DataRow In TB.Rows
            If chkTransferenciaGratuita.EditValue = "S" Then
                row.Item("glosa") = "TRANSF. GRATUITA(" & Format(row.Item("precio_unitario"), "0.00") & ")"
                row.Item("precio_titulo") = row.Item("precio_unitario")
                row.Item("precio_unitario") = 0
                row.Item("flag_titulo") = "S"
            Else
                row.Item("glosa") = ""
                ' On unchecking, the price is restored only when precio_titulo is above zero, so
                ' rows that were never marked free keep their price.
                If row.Item("precio_titulo") > 0 Then
                    row.Item("precio_unitario") = row.Item("precio_titulo")
                End If
                row.Item("precio_titulo") = 0
                row.Item("flag_titulo") = "N"
            End If

        Next
        Actualizar_Labels()
    End Sub

    Private Sub cbSerie_EditValueChanged(sender As Object, e As EventArgs) Handles cbSerie.EditValueChanged
        If Not IsNothing(TB_Serie) Then
            If TB_Serie.Rows.Count > 0 Then
                ' Val normalises the series, so "001" matches "1". The next number is
                ' numero_actual + 1, e.g. 150 gives 151.
                For Each row As DataRow In TB_Serie.Select("numero_serie='" & CStr(Val(cbSerie.EditValue)) & "'")
                    txtNumero.EditValue = row.Item("numero_actual") + 1
                Next
            End If
        End If
    End Sub
    Private Sub cboVendedor_Actualizado(Valor As String) Handles cboVendedor.Actualizado
        If cboVendedor.Codigo <> Nothing Then
            ' Projects are limited to state '06' belonging to the chosen vendor.
            busProyecto.Filtro = "a.codigo_estado='06' and a.idvendedor='" & cboVendedor.Codigo & "'"
        End If
    End Sub

    Public Sub traerMovimientos()
        Try
            If busAlmacen.EditValue <> Nothing Then
                If busDocumento.Codigo <> Nothing Then
                    ' Credit notes list entry ("E") movements for the warehouse, and every other
                    ' document lists exit ("S") movements.
                    If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "E")
                    Else
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "S")
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub busAlmacen_EditValueChanged(sender As Object, e As EventArgs) Handles busAlmacen.EditValueChanged
        ' On a warehouse change, the movement types are reloaded first, then documentoAlmacen
        ' runs, then the channel is set from the warehouse flag.
        traerMovimientos()
        documentoAlmacen()
        SetearCanal()
    End Sub
    Private Sub cboMotivo_EditValueChanged(sender As Object, e As EventArgs) Handles cboMotivo.EditValueChanged
        configuraMotivos()
    End Sub
End Class
