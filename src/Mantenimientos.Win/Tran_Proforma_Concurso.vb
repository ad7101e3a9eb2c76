' Loads the detail rows of one proforma comparison into a pivot grid and a bar chart, lets the
' user approve supplier rows and approved quantities, then saves, approves the comparison, creates
' purchase orders per supplier, exports or prints. TB is the shared working table: the grid edits
' it, and saving, approval, order creation and printing all read it. TB_Prod is a copy taken at
' load, used only to check quantities when saving. IdRegistro and IdComparativo, and optionally
' Codigo_estado and glosa, must be set before the form loads, because Inicio reads them. Orders
' can only be created once BEComparativo reports state "25", which approval reloads.
Imports DevExpress.XtraPivotGrid.Localization
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Tran_Proforma_Concurso

    ''' <summary>
    ''' Proforma header loaded in Inicio; supplies IdAuditoria, the number in the window title and
    ''' the Fecha printed in the report.
    ''' </summary>
    Dim BE As New Compra_Proforma_BE
    ''' <summary>
    ''' Rebuilt from scratch for each supplier while orders are generated.
    ''' </summary>
    Dim BEOC As Compra_Orden_BE
    ''' <summary>
    ''' Comparison record; its Codigo_estado gates order generation, and it is reloaded after a
    ''' successful approval.
    ''' </summary>
    Dim BEComparativo As New Compra_Proforma_BE.CuadroComparatiuvoBE

    ''' <summary>
    ''' Copied from BE at load and passed to the save and approval calls.
    ''' </summary>
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Working detail table bound to the pivot grid; a supplier can appear on several rows.
    ''' Changing the currency replaces it with a fresh load.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Snapshot of TB taken at load; Grabar compares approved totals against its cantidad values,
    ''' and it is not refreshed when TB is reloaded.
    ''' </summary>
    Dim TB_Prod As New DataTable
    Dim TBPlantillas As New DataTable

    Dim _IdRegistro As Integer
    Dim _idComparativo As Integer
    Dim _codigo_estado As String
    ''' <summary>
    ''' Copied into every printed report row.
    ''' </summary>
    Public Property glosa As String

    ''' <summary>
    ''' When "25" at load, Inicio disables the approval button.
    ''' </summary>
    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(value As String)
            _codigo_estado = value
        End Set
    End Property

    Public Property IdComparativo() As Integer
        Get
            Return _idComparativo
        End Get
        Set(value As Integer)
            _idComparativo = value
        End Set
    End Property

    ''' <summary>
    ''' Proforma id used by every load and save call in this form.
    ''' </summary>
    Public Property IdRegistro() As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property

    ''' <summary>
    ''' Load runs Inicio, which is why the properties above must be assigned before the form is
    ''' shown.
    ''' </summary>
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Toggles every row of the double-clicked supplier: "N" becomes "S" with cantidad_aprobada set
    ''' to cantidad, "S" becomes "N" with cantidad_aprobada 0, and obs is cleared. Other flag values
    ''' are left as they are. Single quotes are doubled for the Select filter, so O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Sub PivotGridControl1_CellDoubleClick(sender As Object, e As DevExpress.XtraPivotGrid.PivotCellEventArgs) Handles PivotGridControl1.CellDoubleClick

        Dim proveedor As String = e.GetFieldValue(colProveedor)
        For Each R As DataRow In TB.Select("persona='" & Replace(proveedor, "'", "''") & "'")

            If R("flag_aprobado") = "N" Then
                R("flag_aprobado") = "S"
                R("cantidad_aprobada") = R("cantidad")
                R("obs") = ""
            ElseIf R("flag_aprobado") = "S" Then
                R("flag_aprobado") = "N"
                R("cantidad_aprobada") = 0
                R("obs") = ""
            End If
        Next
        ' Commits the toggles so the rows do not stay marked as modified.
        TB.AcceptChanges()
    End Sub

    Private Sub PivotGridControl1_EditValueChanged(sender As Object, e As DevExpress.XtraPivotGrid.EditValueChangedEventArgs) Handles PivotGridControl1.EditValueChanged

        ' The drill-down source holds the TB rows behind the edited cell, so each SetValue writes
        ' to those rows.
        Dim ds As DevExpress.XtraPivotGrid.PivotDrillDownDataSource = e.CreateDrillDownDataSource()
        If ds.RowCount > 0 Then
            If e.DataField.FieldName = "flag_aprobado" Then
                If e.Editor.EditValue = "S" Then
                    For fila As Integer = 0 To ds.RowCount - 1
                        ' Every row gets its own cantidad. For example, rows of 3 and 5 get 3
                        ' and 5, so the Max summary shows 5.
                        Dim cantidad_aprobada As Decimal = ds.GetValue(fila, "cantidad")
                        ds.SetValue(fila, "flag_aprobado", e.Editor.EditValue)
                        ds.SetValue(fila, "obs", "")
                        ds.SetValue(fila, "cantidad_aprobada", cantidad_aprobada)
                    Next
                Else
                    ' Any value other than "S" clears approval on every underlying row and zeroes
                    ' its approved quantity.
                    For fila As Integer = 0 To ds.RowCount - 1
                        ds.SetValue(fila, "flag_aprobado", e.Editor.EditValue)
                        ds.SetValue(fila, "obs", "")
                        ds.SetValue(fila, "cantidad_aprobada", 0.0)
                    Next
                End If

            ElseIf e.DataField.FieldName = "idpersona" Then

                For fila As Integer = 0 To ds.RowCount - 1
                    Dim cantidad_aprobada As Decimal = ds.GetValue(fila, "cantidad")
                    ds.SetValue(fila, "flag_aprobado", "S")
                    ds.SetValue(fila, "cantidad_aprobada", cantidad_aprobada)
                Next
            Else
                ' Other fields are written only to the first underlying row; when the cell
                ' summarizes several rows, the rest keep their old value.
                ds.SetValue(0, (e.DataField.FieldName), e.Editor.EditValue)

            End If

            PivotGridControl1.BestFit()
        End If
    End Sub

    ''' <summary>
    ''' Blocks editing approved quantity or notes when the first underlying row is not approved;
    ''' only row 0 is checked.
    ''' </summary>
    Private Sub PivotGridControl1_ShowingEditor(sender As Object, e As DevExpress.XtraPivotGrid.CancelPivotCellEditEventArgs) Handles PivotGridControl1.ShowingEditor
        Dim ds As DevExpress.XtraPivotGrid.PivotDrillDownDataSource = e.CreateDrillDownDataSource()
        If ds.RowCount > 0 Then
            If e.DataField.FieldName = "cantidad_aprobada" Or e.DataField.FieldName = "obs" Then
                If ds.GetValue(0, "flag_aprobado") = "N" Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Loads combos, exchange rate, header, comparison and detail table, binds the grid, optionally
    ''' locks approval and draws the chart. Any exception shows the support alert and skips the
    ''' remaining steps.
    ''' </summary>
    Sub Inicio()

        Try
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            Dim tipo_cambio As Decimal = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
            ' A Decimal compared with Nothing is compared with 0, so a zero rate takes the alert
            ' branch and txtTipoCambio keeps its previous value.
            If Not tipo_cambio = Nothing Then
                txtTipoCambio.EditValue = tipo_cambio
            Else
                AlertControl1.Show(Me, "Proceso Denegado", "No se encontro el TC, comuniquese con Finanzas", "", My.Resources.problema)
            End If

            BE = Compra_Proforma_BL.Obtener_Cabecera(_IdRegistro)
            BEComparativo = Compra_Proforma_BL.traerComparativo(IdComparativo)
            IdAuditoria = BE.IdAuditoria
            Me.Text = "Proforma " & BE.Numero_Proforma & " - Concurso " & IdComparativo
            TB = Compra_Proforma_BL.Listar_Todos_Proveedores_comparativo_Detalles(_IdRegistro, IdComparativo, 0)
            ' The copy is taken before any grid edits, so TB_Prod keeps the quantities as loaded.
            TB_Prod = TB.Copy
            PivotGridControl1.DataSource = TB

            PivotGridControl1.BestFit()

            If Codigo_estado = "25" Then
                bloqueaFormulario()
            End If

            dibujar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one bar series per distinct persona, with one point per distinct product at the price
    ''' of the first row seen. Rows (A,P1,10), (A,P1,12), (B,P1,9) give series A with P1=10 and
    ''' series B with P1=9.
    ''' </summary>
    Sub dibujar()

        Dim at As New ArrayList()
        'creo un tabla temporal para las series debido a que en la tabla principal del concurso una persona aparece varias veces 
        'en la serie debe estar una sola vez
        Dim TB_Serie As New DataTable
        TB_Serie.Columns.Add("persona", GetType(String))
        TB_Serie.Columns.Add("codigo_producto", GetType(String))
        TB_Serie.Columns.Add("precio_unitario", GetType(Decimal))
        TB_Serie.AcceptChanges()
        For Each p As DataRow In TB.Rows
            Dim TBRows As DataRow() = TB_Serie.Select("persona='" & Replace(p("persona").ToString(), "'", "''") & "' and codigo_producto='" & p("codigo_producto") & "'")

            If TBRows.Count = 0 Then
                Dim FilaSerie As DataRow = TB_Serie.NewRow
                FilaSerie("persona") = p("persona")
                FilaSerie("codigo_producto") = p("codigo_producto")
                FilaSerie("precio_unitario") = p("precio_unitario")
                TB_Serie.Rows.Add(FilaSerie)
            End If

        Next


        ' ahora obtengo las personas y las voy agregando a la serie 
        Dim TBPersonas As New ArrayList
        For Each p As DataRow In TB.Rows
            If Not (TBPersonas.Contains(p("persona"))) Then
                TBPersonas.Add(p("persona"))
            End If
        Next

        ' Series are added in TBPersonas order, which the filling loop below relies on.
        For Each i In TBPersonas
            Dim series1 As New DevExpress.XtraCharts.Series(i, DevExpress.XtraCharts.ViewType.Bar)
            ccComparativo.Series.AddRange(New DevExpress.XtraCharts.Series() {series1})
            CType(series1.View, DevExpress.XtraCharts.XYDiagramSeriesViewBase).AxisX.Label.Angle = 20
        Next
        ccComparativo.Refresh()

        'ahora recorro los datos  de la serie  y voy llenando la serie respectiva

        Dim aa As Integer = 0

        ' aa follows the same order in which the series were added above, so each persona's points
        ' go to its own series.
        For Each p In TBPersonas
            For Each q As DataRow In TB_Serie.Select("persona='" & Replace(p.ToString(), "'", "''") & "'")
                ccComparativo.Series(aa).Points.Add(New DevExpress.XtraCharts.SeriesPoint(q("codigo_producto"), q("precio_unitario")))
            Next
            aa += 1
        Next

    End Sub

    ''' <summary>
    ''' Writes the pivot grid to a new .xls path built from a temp file name, then opens it with the
    ''' program associated with that extension.
    ''' </summary>
    Sub Exportar()
        Dim archivo_excel As String = My.Computer.FileSystem.GetTempFileName() & "_Proforma_Concurso" & ".xls"
        PivotGridControl1.ExportToXls(archivo_excel)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo_excel)
    End Sub

    ''' <summary>
    ''' Commits grid edits, checks approved quantities per product, asks for confirmation and sends
    ''' the whole TB to be saved.
    ''' </summary>
    Sub Grabar()
        Try
            ' Moving focus off the grid before and after Update lets an open cell editor close, so
            ' its value reaches TB before the check.
            cbMoneda.Focus()
            PivotGridControl1.Update()
            cbMoneda.Focus()
            TB.AcceptChanges()
            Dim total As Decimal
            ' For each approved row, sums cantidad_aprobada over approved rows of the same product
            ' for every supplier, and compares it with the loaded cantidad of that product for
            ' this row's supplier. If A is approved for 6 and B for 4, the total is 10; A's loaded
            ' quantity of 8 is below 10, so the method stops with an error.
            For Each fila As DataRow In TB.Select("flag_aprobado='S'")
                Dim filas() As DataRow = TB.Select("codigo_producto='" & fila("codigo_producto") & "' AND flag_aprobado='S'")
                'verificamos la cantidad ingresada
                If filas.Length > 0 Then
                    total = 0
                    For Each fila_cant_apro In filas
                        total += fila_cant_apro("cantidad_aprobada")
                    Next

                    Dim totsol As Double = 0
                    For Each row As DataRow In TB_Prod.Select("codigo_producto='" & fila("codigo_producto") & "' AND idpersona=" & fila("idpersona"))
                        totsol = totsol + row("cantidad")
                    Next
                    ' Stops at the first failing product, so nothing is saved.
                    If totsol < total Then
                        AlertControl1.Show(Me, "Error", "La cantidad aprobada del Producto: " & fila("codigo_producto") & " no cuadra con la cantidad de la Proforma", "", My.Resources.problema)
                        Exit Sub
                    End If
                Else

                End If

            Next

            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Proforma-Concurso"
            frm.Mensaje = "¿Desea Grabar la Proforma-Concurso?"
            frm.ShowDialog()

            ' Saving needs both Tag "1" and a positive answer; approval below checks only
            ' Respuesta.
            If frm.Tag = "1" Then
                If frm.Respuesta Then
                    If Compra_Proforma_BL.Concurso_Proveedores(_IdRegistro, IdAuditoria, TB, IdComparativo) Then
                        AlertControl1.Show(Me, "Proforma-Concurso Actualizada", "Se actualizo la Proforma-Concurso", "", My.Resources.ok)
                        Dim form As New Tran_Proforma_Edit
                    Else
                        AlertControl1.Show(Me, "Error", "No se actualizo la Proforma-Concurso", "", My.Resources.problema)
                    End If
                End If


            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' After confirmation, approves the comparison with the current TB, reloads BEComparativo so
    ''' the order button sees the new state, and disables approval.
    ''' </summary>
    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick

        Dim frm As New Mensaje_Confirmacion
        frm.Titulo = "Proforma-Concurso"
        frm.Mensaje = "¿Desea aprobar el cuadro comparativo?"
        frm.ShowDialog()
        If frm.Respuesta Then
            If Compra_Proforma_BL.aprobarComparativo(IdRegistro, IdComparativo, IdAuditoria, TB) Then
                AlertControl1.Show(Me, "Proforma-Concurso", "Se aprobo el cuadro : " & IdComparativo, "", My.Resources.ok)
                BEComparativo = Compra_Proforma_BL.traerComparativo(IdComparativo)
                bloqueaFormulario()
            Else
                AlertControl1.Show(Me, "Proforma-Concurso", "No se aprobo el cuadro : " & IdComparativo, "Error", My.Resources.problema)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates one purchase order per supplier from the approved rows, after checking that the
    ''' comparison is approved.
    ''' </summary>
    Private Sub btnGenerarOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenerarOC.ItemClick

        If Not BEComparativo.Codigo_estado = "25" Then
            AlertControl1.Show(Me, "Denegado", "Debe aprobar el cuadro comparativo antes de generar Ordenes de Compra.", "", My.Resources.problema)
            Exit Sub
        End If

        Dim frm As New Mensaje_Confirmacion
        frm.Titulo = "Cuadro Comparativo"
        frm.Mensaje = "¿Estas seguro de generar las OC?"
        frm.ShowDialog()
        If frm.Respuesta = False Then Exit Sub

        Try
            Dim hayError As Boolean = False
            For Each f As DataRow In TB.Select("flag_aprobado='S'")
                ' A Dim without initializer inside a loop keeps its value between iterations, so
                ' proveedor holds the last supplier handled, starting at 0. Only rows that
                ' directly follow a row of the same supplier are skipped.
                Dim proveedor As Integer
                If f("idpersona") = proveedor Then
                    Continue For
                Else
                    BEOC = New Compra_Orden_BE
                    proveedor = f("idpersona")
                    ' Header, details and distributions come from the solicitud of the supplier's
                    ' first approved row and are used for every line of that order.
                    Dim BESolc As Compra_Solicitud_BE = Compra_Solicitud_BL.Obtener_Cabecera(f("idsolicitud"))
                    Dim TB_Sole_Det As DataTable = Compra_Solicitud_BL.Listar_Todos_Detalles(f("idsolicitud"))
                    Dim TB_Sole_Dist As DataTable = Compra_Solicitud_BL.Listar_Todos_Detalles_Distribuciones(f("idsolicitud"), "")

                    BEOC.Fecha_Emision = Now
                    Dim Persona As Persona_BE = Persona_BL.Obtener(f("idpersona"))
                    BEOC.IdPersona = Persona.IdPersona
                    BEOC.Local_Exterior = "L"
                    If f("codigo_forpag") <> "" Then BEOC.Codigo_ForPag = f("codigo_forpag")
                    BEOC.Condicion_Pago = IIf(IsDBNull(f("condiciones_pago")), "", f("condiciones_pago"))
                    BEOC.Codigo_Moneda = f("codigo_moneda")
                    BEOC.Observacion = BESolc.Observacion
                    BEOC.Idproyecto = BESolc.Idproyecto

                    BEOC.Tipo_Cambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)

                    BEOC.Porc_Impuesto = f("porc_impuesto")
                    ' Totals start at zero and are set after the lines are built.
                    BEOC.Importe_SubTotal = 0
                    BEOC.Importe_Inafecto = 0
                    BEOC.Importe_Descuento = 0
                    BEOC.Importe_Impuesto = 0
                    BEOC.Importe_Total = 0
                    BEOC.titulo_uso = BESolc.Titulo_uso
                    BEOC.area_trabajo = BESolc.Area_trabajo
                    BEOC.Importe_descuento_global = 0
                    BEOC.Flag_comparativo = "S"
                    BEOC.Codigo_documento = "013"
                    BEOC.Incluye_Impuesto = "N"
                    Dim coll As New List(Of Compra_Orden_BE.DetalleBE)
                    Dim Importe_Total As Decimal = 0 'Guarda el total de subtotales por linea
                    Dim Impuesto1 As Decimal = 0
                    Dim Cantidad As Decimal 'Guarda la cantidad aprobada para grabar en el objeto principal OC
                    ' Each approved row of this supplier becomes one order line.
                    For Each p As DataRow In TB.Select("idpersona=" & f("idpersona") & " and flag_aprobado='S'")
                        Dim det1 As New Compra_Orden_BE.DetalleBE

                        det1.Codigo_Producto = p("codigo_producto")
                        det1.Descripcion_Articulo = p("producto")
                        det1.Partida = IIf(IsDBNull(p("partida")), "", p("partida"))
                        det1.Flag_acuerdo = "N"
                        det1.Flag_complementario = "N"
                        det1.Flag_Inafecto = f("flag_inafecto")
                        Dim TB_dt As New DataTable
                        ' Quantities below come from a fresh load rather than from TB, so edits
                        ' held only in TB do not change Cantidad.
                        TB_dt = Compra_Proforma_BL.Listar_Todos_Proveedores_comparativo_Detalles(_IdRegistro, IdComparativo, 0)
                        Dim cantidad_total As Decimal = 0
                        Dim cantidad_aprobada As Decimal = 0
                        For Each sub_f In TB_dt.Select("idpersona=" & f("idpersona") & " and flag_aprobado='S' and codigo_producto='" & p("codigo_producto") & "'")
                            cantidad_total += sub_f("cantidad")
                        Next

                        Dim flag_comparacion_cantidad As Boolean = True

                        ' Only the first matching row is used, since the flag is cleared in both
                        ' branches. With rows of cantidad 5 and 3 (total 8), approving 8 on the
                        ' first row takes cantidad from the row of p's solicitud, say 3; approving
                        ' 4 gives 4. With no match, Cantidad keeps the previous line's value.
                        For Each fila In TB_dt.Select("idpersona=" & f("idpersona") & " and flag_aprobado='S' and codigo_producto='" & p("codigo_producto") & "'")
                            If flag_comparacion_cantidad Then
                                cantidad_aprobada += fila("cantidad_aprobada")
                                If cantidad_aprobada = cantidad_total Then

                                    'BUSCAR LA CANTIDAD DE LA SOLICITUD, PARA COLOCARLA
                                    For Each i As DataRow In TB_dt.Select("idpersona=" & f("idpersona") & " and flag_aprobado='S' and codigo_producto='" & p("codigo_producto") & "' and idsolicitud=" & p("idsolicitud"))
                                        Cantidad = i("cantidad")

                                    Next
                                    flag_comparacion_cantidad = False
                                Else
                                    Cantidad = fila("cantidad_aprobada")
                                    flag_comparacion_cantidad = False
                                End If

                            End If
                        Next

                        det1.Cantidad = Cantidad
                        ' Format "n" returns a two-decimal string that is converted back, so
                        ' 12.345 becomes 12.35.
                        det1.Precio_Unitario = Format(p("precio_unitario"), "n")
                        det1.Porc_Descuento = Format(p("porc_descuento"), "n")

                        ' Uses TB's cantidad_aprobada, not det1.Cantidad: 12.35 times 3.0000 gives
                        ' 37.05.
                        det1.Precio_Total = Format(p("precio_unitario"), "n") * Format(p("cantidad_aprobada"), "n4")
                        Importe_Total = Importe_Total + det1.Precio_Total
                        ' Line tax is not rounded: 37.05 at 18 percent adds 6.669.
                        Impuesto1 += det1.Precio_Total * (p("impuesto") / 100)
                        det1.Codigo_UniMed = p("codigo_unimed")
                        det1.IdSolicitud = p("idsolicitud")
                        det1.IdProforma = _IdRegistro
                        'Actualiza detalle de solicitud para distribuciones
                        For Each f_sd As DataRow In TB_Sole_Det.Select("codigo_producto='" & p("codigo_producto") & "'")
                            det1.Centro_costo = IIf(IsDBNull(f_sd("centro_costo")), "", f_sd("centro_costo"))
                            det1.fecha_entrega = IIf(IsDBNull(f_sd("fecha_entrega")), Nothing, f_sd("fecha_entrega"))
                            det1.idalmacen = IIf(IsDBNull(f_sd("idalmacen")), 0, f_sd("idalmacen"))
                            BEOC.Fecha_Vencimiento = IIf(IsDBNull(f_sd("fecha_entrega")), Nothing, f_sd("fecha_entrega"))
                            BEOC.Fecha_Entrega = IIf(IsDBNull(f_sd("fecha_entrega")), Nothing, f_sd("fecha_entrega"))

                        Next

                        coll.Add(det1)

                        'Grabar distribuciones del detalle guardado
                        Dim y As Integer = 0
                        Dim coll_dist As New List(Of Compra_Orden_BE.DetalleBE.DetalleDistribucionBE)
                        ' Distributions are matched on product and the line's cost center, leaving
                        ' out idalmacen 0, and are numbered from 1 for each line.
                        For Each m_d As DataRow In TB_Sole_Dist.Select("codigo_producto='" & p("codigo_producto") & "' and centro_costo='" & det1.Centro_costo & "'  and idalmacen<>0 ")
                            Dim BEDist As New Compra_Orden_BE.DetalleBE.DetalleDistribucionBE
                            y = y + 1
                            BEDist.Secuencia = y
                            BEDist.Partida = Trim(m_d("partida"))
                            BEDist.IdAlmacen = m_d("idalmacen")
                            BEDist.Centro_Costo = Trim(m_d("centro_costo"))
                            BEDist.IdProyecto = m_d("idproyecto")
                            BEDist.Fecha_Entrega = m_d("fecha_entrega")
                            BEDist.Cantidad_Solicitada = Format(m_d("cantidad_solicitada"), "n4")
                            BEDist.IdCentroGestion = Trim(m_d("idcentrogestion"))
                            coll_dist.Add(BEDist)
                        Next

                        det1.Distribuciones = coll_dist
                    Next

                    BEOC.Importe_Impuesto = Impuesto1
                    BEOC.Importe_SubTotal = Importe_Total
                    BEOC.Importe_Total = Importe_Total + Impuesto1
                    BEOC.Detalles = coll
                    Dim Ok As Integer = Compra_Orden_BL.Nuevo(BEOC, Nothing, Nothing)
                    ' A zero result shows an error message, and the loop goes on to the next supplier.
                    If Not Ok = 0 Then
                        AlertControl1.Show(Me, "Éxito", "Se creo la O/C para el proveedor " & Persona.Persona, "", My.Resources.accept)
                    Else
                        hayError = True
                        AlertControl1.Show(Me, "Error", "No se creo la O/C para el proveedor " & Persona.Persona, "", My.Resources.problema)
                    End If

                End If

            Next
            ' Reached after all suppliers are processed. An exception or a failed order leaves the
            ' form open.
            If Not hayError Then Me.Close()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Grabar_Orden_Compra()
    End Sub


    Private Sub cbMoneda_Click(sender As Object, e As EventArgs) Handles cbMoneda.Click
    End Sub

    ''' <summary>
    ''' Reloads TB, dropping grid edits, and converts precio_x for rows in another currency:
    ''' multiplied by the rate for "01", divided for "02". A null currency counts as "01". At rate
    ''' 3.5, a "02" price of 10 becomes 35 under "01". The chart and TB_Prod are not refreshed.
    ''' </summary>
    Private Sub cbMoneda_EditValueChanged(sender As Object, e As EventArgs) Handles cbMoneda.EditValueChanged
        TB = Compra_Proforma_BL.Listar_Todos_Proveedores_comparativo_Detalles(_IdRegistro, IdComparativo, 0)
        For Each f As DataRow In TB.Rows
            Select Case cbMoneda.EditValue
                Case "01"
                    If IIf(IsDBNull(f("codigo_moneda")), "01", f("codigo_moneda")) <> cbMoneda.EditValue Then
                        f("precio_x") = f("precio_x") * txtTipoCambio.EditValue
                    End If
                Case "02"
                    If IIf(IsDBNull(f("codigo_moneda")), "01", f("codigo_moneda")) <> cbMoneda.EditValue Then
                        f("precio_x") = f("precio_x") / txtTipoCambio.EditValue
                    End If
            End Select
        Next
        PivotGridControl1.DataSource = TB
        PivotGridControl1.BestFit()
        PivotGridControl1.Refresh()


    End Sub

    ''' <summary>
    ''' Only approval is disabled; saving and order generation stay available.
    ''' </summary>
    Sub bloqueaFormulario()
        btnAprobar.Enabled = False
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub


    ''' <summary>
    ''' Builds one report row per TB row, sorted by persona, with company data, product data and the
    ''' supplier's sum of importe_total plus impuesto over all its rows. Supplier rows 100+18 and
    ''' 50+9 each print 177.
    ''' </summary>
    Sub imprimir()
        Dim data As DataSet = New DataSet
        Dim indice_detail As Integer = 0
        Dim totalfila As DataRow

        Dim total_importe As Decimal = 0

        Dim rpt As Reportes.Win.RptCuadroComparativo
        Dim archivoRepx As String
        Dim tb_view As New DataView
        tb_view = TB.DefaultView
        tb_view.Sort = "persona asc"


        data = Rpt_Logistica_BL.cuadroComparativo()
        ' The report reads a separate sorted copy, and TB stays bound to the grid.
        Dim TB_Rep As DataTable = tb_view.ToTable
        For Each f As DataRow In TB_Rep.Rows
            total_importe = 0
            totalfila = data.Tables(0).NewRow

            totalfila("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
            totalfila("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
            totalfila("empresa_telefono") = System.Configuration.ConfigurationManager.AppSettings("telefono_empresa")
            totalfila("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")
            totalfila("usuario_solicitante") = System.Configuration.ConfigurationManager.AppSettings("usuario")
            totalfila("numero_proforma") = _IdRegistro
            totalfila("cuadro_numero") = IdComparativo

            totalfila("codigo_producto") = f("codigo_producto")
            totalfila("producto") = f("producto")
            totalfila("cantidad") = f("cantidad")
            totalfila("importe_total_item") = f("importe_total")
            totalfila("unidad_medida") = f("abreviado")
            totalfila("fecha_emision") = BE.Fecha
            totalfila("proveedor") = f("persona")
            totalfila("proveedor_abreviado") = f("proveedor_abreviado")
            totalfila("simbolo_moneda") = f("mon")
            totalfila("glosa") = glosa

            For Each fila As DataRow In TB.Select("idpersona='" & f("idpersona") & "'")
                total_importe += fila("importe_total") + fila("impuesto")
            Next

            totalfila("importe_total") = total_importe

            indice_detail = f("idpersona")
            data.Tables(0).Rows.Add(totalfila)

        Next
        data.Tables(0).AcceptChanges()


        rpt = New Reportes.Win.RptCuadroComparativo()
        ' The first active template's layout text is written to a temp file and loaded into the
        ' report.
        archivoRepx = My.Computer.FileSystem.GetTempFileName() & "_repx"
        TBPlantillas = Plantilla_BL.Lista_CB(ePlantilla.Cuadro_Comparativo, "S")
        ' Without a template, the method stops after the data rows are built and before any layout
        ' is loaded.
        If IsNothing(TBPlantillas) Or TBPlantillas.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
            Exit Sub
        End If
        File.WriteAllText(archivoRepx, TBPlantillas.Rows(0)("archivo"))
        rpt.LoadLayout(archivoRepx)

        ' The pivot inside the report and the report itself share the same data set.
        rpt.XrPivotGrid1.DataSource = data
        rpt.XrPivotGrid1.DataMember = "CUADRO_COMPARATIVO"
        rpt.XrPivotGrid1.BestFit()
        rpt.DataSource = data
        rpt.ShowRibbonPreview()
    End Sub


    Private Sub PivotGridControl1_Click(sender As Object, e As EventArgs) Handles PivotGridControl1.Click

    End Sub
End Class
