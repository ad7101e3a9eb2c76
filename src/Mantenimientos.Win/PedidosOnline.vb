' Lists orders for a date range in a DevExpress grid and runs per-order actions: create, edit,
' send for approval, annul, clone, return to the active state, export to Excel and print tickets.
' Rows load on a BackgroundWorker. actualizar starts it, hilo_inicio fills TB on the worker
' thread, and hilo_fin binds TB to the grid on completion. Worker errors reach hilo_fin through
' msg_error, because the worker thread does not show alerts. Each action reads the focused grid
' row and calls actualizar after a change, so the grid reloads from the business layer. Ticket
' printing walks the rows of TB whose "ok" column the grid checkbox has set.
Imports System.Configuration
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class PedidosOnline
    ''' <summary>
    ''' Holds the worker's exception message until hilo_fin shows it and resets it to "". A
    ''' non-empty value is the only failure signal between the two methods.
    ''' </summary>
    Private msg_error As String
    ''' <summary>
    ''' Orders loaded by hilo_inicio and bound to gcPedidos. It is also the table btnPrint filters
    ''' by its "ok" column.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Order types for the cbPedidoTipo lookup, after inicio removes type 4.
    ''' </summary>
    Dim TB_Tipo As New DataTable
    ''' <summary>
    ''' Detail rows that ImprimirTicket filters by idpedido for the ticket header and product lines.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Business object shared by loading, approval, annulment and state changes. clonar creates its
    ''' own instance instead.
    ''' </summary>
    Dim BLPedidos As New Pedidos_BL

    ''' <summary>
    ''' Hides each toolbar button whose access right the user lacks on
    ''' ePrograma.COMPRAS_PedidosClientes. IIf yields 0 when access is granted and 1 otherwise.
    ''' These map to BarItemVisibility.Always and BarItemVisibility.Never.
    ''' </summary>
    Public Sub validaUsuario()
        Try

            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.COMPRAS_PedidosClientes, eTipoAcceso.Anadir), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.COMPRAS_PedidosClientes, eTipoAcceso.Editar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.COMPRAS_PedidosClientes, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.COMPRAS_PedidosClientes, eTipoAcceso.VerAuditoria), 0, 1)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.COMPRAS_PedidosClientes, eTipoAcceso.Eliminar), 0, 1)

        Catch ex As Exception
            ' A failed access check stops the remaining checks. Buttons already set keep their new
            ' visibility and the error shows as an alert.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Runs once on Load. It sets up row colouring, the default date range and the type list, then
    ''' loads orders if a type is already chosen.
    ''' </summary>
    Public Sub inicio()

        ' Format conditions 0 to 9 are paired by position with state codes 03, 05, 10, 15, 25, 26,
        ' 29, 31, 32 and 33. Each colour is the id_color integer of that state read as ARGB. For
        ' example, -16711936 gives opaque green. Each code must exist in General.TB_Estados,
        ' otherwise row(0) throws.
        Dim row() As DataRow = General.TB_Estados.Select("codigo_estado='03'")
        gvPedidos.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(row(0).Item("id_color")))
        Dim row1() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
        gvPedidos.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(row1(0).Item("id_color")))

        ' Only when CredencialSistema is 38 do rows under the second condition (state 05) keep
        ' their normal font. For every other value they are also drawn in 8.25pt Tahoma struck
        ' through.
        Select Case CredencialSistema
            Case 38
            Case Else
                gvPedidos.FormatConditions(1).Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End Select


        Dim row2() As DataRow = General.TB_Estados.Select("codigo_estado='10'")
        gvPedidos.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(row2(0).Item("id_color")))
        Dim row3() As DataRow = General.TB_Estados.Select("codigo_estado='15'")
        gvPedidos.FormatConditions(3).Appearance.BackColor = Color.FromArgb(CInt(row3(0).Item("id_color")))
        Dim row4() As DataRow = General.TB_Estados.Select("codigo_estado='25'")
        gvPedidos.FormatConditions(4).Appearance.BackColor = Color.FromArgb(CInt(row4(0).Item("id_color")))
        Dim row5() As DataRow = General.TB_Estados.Select("codigo_estado='26'")
        gvPedidos.FormatConditions(5).Appearance.BackColor = Color.FromArgb(CInt(row5(0).Item("id_color")))

        Dim row6() As DataRow = General.TB_Estados.Select("codigo_estado='29'")
        gvPedidos.FormatConditions(6).Appearance.BackColor = Color.FromArgb(CInt(row6(0).Item("id_color")))

        Dim row7() As DataRow = General.TB_Estados.Select("codigo_estado='31'")
        gvPedidos.FormatConditions(7).Appearance.BackColor = Color.FromArgb(CInt(row7(0).Item("id_color")))

        Dim row8() As DataRow = General.TB_Estados.Select("codigo_estado='32'")
        gvPedidos.FormatConditions(8).Appearance.BackColor = Color.FromArgb(CInt(row8(0).Item("id_color")))

        Dim row9() As DataRow = General.TB_Estados.Select("codigo_estado='33'")
        gvPedidos.FormatConditions(9).Appearance.BackColor = Color.FromArgb(CInt(row9(0).Item("id_color")))

        ' The range defaults to the first day of the current month through the present moment. If
        ' today is the 17th, the range runs from the 1st at midnight to now.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        TB_Tipo = BLPedidos.listarTodosTipo()
        ' Select returns a separate array, so removing its rows from TB_Tipo.Rows inside the loop
        ' does not disturb the enumeration. Type 4 cannot be picked from the lookup.
        Dim dr() As DataRow = TB_Tipo.Select("idpedido_tipo in (4)")

        For Each colFilaTB As DataRow In dr
            TB_Tipo.Rows.Remove(colFilaTB)
        Next

        cbPedidoTipo.Properties.DataSource = TB_Tipo

        ' The first load happens only if the lookup already holds a value right after binding.
        If cbPedidoTipo.EditValue <> Nothing Then
            actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Starts a reload. It forces type 6, shows the progress item, refuses to start while a load is
    ''' running, and disables the action buttons until hilo_fin turns them back on.
    ''' </summary>
    Public Sub actualizar()
        ' The value set here is not passed to traerPedidosEC, which hilo_inicio calls with the two
        ' dates and an empty third argument.
        cbPedidoTipo.EditValue = 6

        If cbPedidoTipo.EditValue = Nothing Then
            Me.AlertControl1.Show(Me, "Error", "Debe seleccionar tipo cliente", "error", My.Resources.problema)
            Exit Sub
        End If
        beProgreso.Visibility = BarItemVisibility.Always
        ' RunWorkerAsync throws InvalidOperationException on a busy worker, so a second click
        ' during a load gets an alert instead.
        If BackgroundWorker1.IsBusy Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        ' The buttons stay disabled while TB is being replaced, so no action runs against a table
        ' that is about to change.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnEliminar.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        btnExportar.Enabled = False
        btnAuditoria.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread through DoWork. It reads both date editors and replaces TB.
    ''' AcceptChanges marks every loaded row Unchanged, so later edits to "ok" are the only pending
    ''' changes. Any exception is stored rather than shown.
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            TB = BLPedidos.traerPedidosEC(CType(deFechaInicio.EditValue, Date), CType(deFechaFin.EditValue, Date), "")
            TB.AcceptChanges()
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs through RunWorkerCompleted. It restores the progress item and buttons first, so they
    ''' come back even when the load failed. On error it alerts, clears msg_error and leaves the
    ''' grid bound to its previous data.
    ''' </summary>
    Public Sub hilo_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnExportar.Enabled = True

        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        ' Columns are sized to the new content only after binding, because BestFitColumns measures
        ' the rows already bound.
        gcPedidos.DataSource = TB
        gvPedidos.BestFitColumns()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    ''' <summary>
    ''' Opens the audit view only for a focused row with a positive idauditoria. Otherwise the alert
    ''' asks for a selection.
    ''' </summary>
    Public Sub Auditoria()
        If gvPedidos.GetFocusedRowCellValue("idauditoria") > 0 Then
            Util.Auditoria(gvPedidos.GetFocusedRowCellValue("idauditoria"))
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Opens the editor as a sibling MDI child with no order id. padreOnline gives the editor a
    ''' reference back to this list.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim frm As New PedidosEdit()
        frm.MdiParent = Me.MdiParent
        frm.padreOnline = Me
        frm.Show()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    ''' <summary>
    ''' Opens the editor for the focused row, passing its idpedido and IDORDER, with ClienteP set to
    ''' 1.
    ''' </summary>
    Public Sub editar()
        Dim frm As New PedidosEdit()
        frm.MdiParent = Me.MdiParent
        frm.padreOnline = Me
        frm.Idpedido = gvPedidos.GetFocusedRowCellValue("idpedido")

        frm.Idorder = gvPedidos.GetFocusedRowCellValue("IDORDER")
        frm.ClienteP = 1
        frm.Show()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub Pedidos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' GetTempFileName creates an empty uniquely named file. Appending a suffix gives the export a
    ''' name that is unique too, for example tmpA1.tmp becomes tmpA1.tmp_Familia_Productos.xls.
    ''' Deleting the placeholder leaves only the .xls file.
    ''' </summary>
    Public Sub Exportar()
        Dim rutaVacia As String = My.Computer.FileSystem.GetTempFileName
        Dim rutaArchivo As String = rutaVacia & "_Familia_Productos.xls"
        My.Computer.FileSystem.DeleteFile(rutaVacia)

        gvPedidos.ExportToXls(rutaArchivo)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Process.Start with a file path opens the file in the application associated with .xls.
        Diagnostics.Process.Start(rutaArchivo)  ' Se abre con EXCEL
    End Sub

    Private Sub btnEnvioAprobacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnvioAprobacion.ItemClick
        envioAprobacion()
    End Sub
    ''' <summary>
    ''' Checks the focused row in this order: identity is not the fixed generic-customer value,
    ''' idpedido is positive, state is not 05 (reported as annulled), and flag_aprobado is not "S".
    ''' Only then does it ask for approval through the EnvioAprobacion dialog. The first failing
    ''' check decides which denial message shows.
    ''' </summary>
    Public Sub envioAprobacion()

        If gvPedidos.GetFocusedRowCellValue("NUMERO_IDENTIDAD") <> "11111111111" Then
            If gvPedidos.GetFocusedRowCellValue("idpedido") > 0 Then
                If gvPedidos.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                    If gvPedidos.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                        Dim frmE As New EnvioAprobacion()
                        frmE.ShowDialog()

                        ' A Tag of 1 means the dialog was confirmed. codigo_usuario then
                        ' identifies the approver.
                        If frmE.Tag = 1 Then
                            ' The order number is read now, before actualizar reloads the grid and
                            ' the focused row may change.
                            Dim Documento As String = gvPedidos.GetFocusedRowCellValue("numero_pedido")
                            ' DBNull counts as 0. When both IDECOMMERCE and IDORDER are nonzero,
                            ' the approval goes by order and e-commerce ids through
                            ' envioAprobacion2. Otherwise it goes by idpedido. For example,
                            ' IDORDER 0 with IDECOMMERCE 7 takes the idpedido branch.
                            If IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDORDER")), 0, gvPedidos.GetFocusedRowCellValue("IDORDER")) Then
                                BLPedidos.envioAprobacion2(gvPedidos.GetFocusedRowCellValue("IDORDER"), gvPedidos.GetFocusedRowCellValue("IDECOMMERCE"), frmE.codigo_usuario)
                            Else
                                BLPedidos.envioAprobacion(gvPedidos.GetFocusedRowCellValue("idpedido"), frmE.codigo_usuario)
                            End If

                            Me.AlertControl1.Show(Me, "Exito", "Se envió el Pedido N° " & Documento & " para su aprobación", "", My.Resources.accept)

                            Dim BEOrden As New Compra_Solicitud_BE
                            Dim BEMoneda As New Moneda_BE
                            Dim BLMoneda As New Moneda_BL

                            actualizar()
                        End If
                        ' A form shown with ShowDialog is not disposed when closed, so it is
                        ' disposed here whether or not the user confirmed.
                        frmE.Dispose()
                    Else
                        Me.AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado", "", My.Resources.problema)
                    End If
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "El documento esta anulado", "", My.Resources.problema)
                End If
            Else
                Me.AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
            End If
        Else
            Me.AlertControl1.Show(Me, "Denegado", "No se puede enviar a aprobar pedidos con CLIENTES VARIOS", "", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Status 01 or 29 goes straight to anular. For status 25, each ValidacionPedidos row is
    ''' checked, and anular runs once when every row is either unsent (N) or sent with status
    ''' 15. A status 25 order with no validation rows gets neither an action nor a message.
    ''' </summary>
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Dim dbDetalle As New DataTable

        If gvPedidos.GetFocusedRowCellValue("codigo_estado") = "01" Or gvPedidos.GetFocusedRowCellValue("codigo_estado") = "29" Then
            anular()
        ElseIf gvPedidos.GetFocusedRowCellValue("codigo_estado") = "25" Then
            dbDetalle = BLPedidos.ValidacionPedidos(gvPedidos.GetFocusedRowCellValue("idpedido"))

            Dim permitido As Boolean = True
            For Each colFilaTB As DataRow In dbDetalle.Rows
                If Not ((colFilaTB("FLAG_ENVIADO") = "S" And colFilaTB("CODIGO_ESTADO") = "15") Or colFilaTB("FLAG_ENVIADO") = "N") Then
                    permitido = False
                    Exit For
                End If
            Next
            If dbDetalle.Rows.Count > 0 Then
                If permitido Then
                    anular()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
                End If
            End If
        Else
            Me.AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Annuls the focused order after a Mensaje_Confirmacion prompt. It uses the same
    ''' IDORDER/IDECOMMERCE rule as approval to choose Anula2 or Anula, then reloads the grid and
    ''' sends a queue message.
    ''' </summary>
    Public Sub anular()
        If gvPedidos.GetFocusedRowCellValue("idpedido") > 0 Then
            Dim frm As New Mensaje_Confirmacion
            Dim documento As String

            documento = gvPedidos.GetFocusedRowCellValue("numero_pedido")

            frm.Mensaje = "Seguro que desea Anular el Pedido N° " & documento
            frm.Text = "Pregunta"
            frm.ShowDialog()
            If frm.Respuesta = True Then

                ' Both ids must be non-null and nonzero to take the Anula2 branch. Anula2 also
                ' receives idpedido and idauditoria, while Anula gets only those two.
                If IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDORDER")), 0, gvPedidos.GetFocusedRowCellValue("IDORDER")) Then
                    BLPedidos.Anula2(gvPedidos.GetFocusedRowCellValue("IDORDER"), gvPedidos.GetFocusedRowCellValue("IDECOMMERCE"), gvPedidos.GetFocusedRowCellValue("idpedido"), gvPedidos.GetFocusedRowCellValue("idauditoria"))
                Else
                    BLPedidos.Anula(gvPedidos.GetFocusedRowCellValue("idpedido"), gvPedidos.GetFocusedRowCellValue("idauditoria"))
                End If

                ' The alert reads "documento" from the focused row before actualizar. The reload
                ' runs on the worker, so the grid still holds the old data at this point.
                Me.AlertControl1.Show(Me, "Éxito", "Se Anulo el documento " & gvPedidos.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                actualizar()

                Dim email As New RabbitMQ.EnviarColaMQ
                ' The queue name is "pedidos_up" followed by PrefijoColas. This message goes out
                ' only after a confirmed annulment.
                email.sendQueue("pedidos_up" & PrefijoColas, ListaDetMQ_Pedido_Anular, "", ConexionMQ, ConexionMQSQLCompact, Maquina)

            End If
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnClonar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        clonar()
    End Sub
    ''' <summary>
    ''' Copies the focused order into a new one. It loads the header and detail by idpedido,
    ''' rebuilds the lines, stamps both dates with the current time, marks it not approved and saves
    ''' it with nuevo. The grid reloads only if nuevo returns True.
    ''' </summary>
    Public Sub clonar()
        If Util.confirmacion("Clonar", "¿Esta seguro de clonar el Pedido Nro " & gvPedidos.GetFocusedRowCellValue("numero_pedido") & "?") Then
            Dim BEPedido As New Pedidos_BE
            Dim dtDetalle As New DataTable
            Dim BLPedido As New Pedidos_BL
            BEPedido = BLPedido.traerPedidoPorId(gvPedidos.GetFocusedRowCellValue("idpedido"))
            dtDetalle = BLPedido.traerDetallePorId(gvPedidos.GetFocusedRowCellValue("idpedido"))

            Dim detalle As Pedidos_BE.DetalleBE
            Dim ListaDetalles As New List(Of Pedidos_BE.DetalleBE)
            Dim totalCalculado As Decimal
            For Each row As DataRow In dtDetalle.Rows
                ' Zero-quantity lines are dropped. For quantities 3, 0 and 2 the clone gets two
                ' lines. If every line is zero, the clone is still saved with an empty detail
                ' list.
                If row.Item("cantidad") = 0 Then
                    'se omite producto con cantidad cero
                Else
                    detalle = New Pedidos_BE.DetalleBE

                    detalle.CANTIDAD = row.Item("cantidad")
                    detalle.PRECIO_UNITARIO = row.Item("precio_unitario")
                    totalCalculado += row.Item("precio_unitario") * row.Item("cantidad")
                    detalle.PRECIO_PUBLICO = row.Item("precio_publico")
                    detalle.CODIGO_PRODUCTO = row.Item("codigo_producto")
                    ' Each copied line restarts in state 01 with nothing attended. Price, importe
                    ' and SKU are copied unchanged from the source line.
                    detalle.CODIGO_ESTADO = "01"
                    detalle.IMPORTE = CType(row.Item("importe"), Decimal)
                    detalle.SKU_CLIENTE = CType(row.Item("sku_cliente"), String)
                    detalle.CANTIDAD_ATENDIDA = 0
                    detalle.IDEMPRESA = CType(row.Item("idempresa"), Integer)
                    ListaDetalles.Add(detalle)
                End If
            Next
            BEPedido.Detalles = ListaDetalles
            BEPedido.FECHA = Now
            BEPedido.FECHA_VENCIMIENTO = Now
            BEPedido.FLAG_APROBADO = "N"
            Dim ok As Boolean = BLPedido.nuevo(BEPedido)
            If ok Then
                actualizar()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns an order to the active state. State 29 goes straight through. State 25 must pass the
    ''' same validation-row check as annulment. Unlike annulment, a state 25 order with no
    ''' validation rows is also returned. Any other state is refused, and the refusal names the
    ''' state.
    ''' </summary>
    Private Sub btnRetornarGenerado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornarGenerado.ItemClick
        Dim dbDetalle As New DataTable

        If gvPedidos.GetFocusedRowCellValue("codigo_estado") = "25" Then
            dbDetalle = BLPedidos.ValidacionPedidos(gvPedidos.GetFocusedRowCellValue("idpedido"))

            Dim permitido As Boolean = True
            For Each colFilaTB As DataRow In dbDetalle.Rows
                If Not ((colFilaTB("FLAG_ENVIADO") = "S" And colFilaTB("CODIGO_ESTADO") = "15") Or colFilaTB("FLAG_ENVIADO") = "N") Then
                    permitido = False
                    Exit For
                End If
            Next
            If dbDetalle.Rows.Count > 0 Then
                If permitido Then
                    cambiarEstado()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
                End If
            End If

            ' This runs after the check above, so an empty validation table leads to exactly one
            ' call. A non-empty table leads to at most one call.
            If dbDetalle.Rows.Count = 0 Then
                cambiarEstado()
            End If

        ElseIf gvPedidos.GetFocusedRowCellValue("codigo_estado") = "29" Then
            cambiarEstado()
        Else
            Me.AlertControl1.Show(Me, "Denegado", "No puede cambiar el estado de un pedido en el estado " & gvPedidos.GetFocusedRowCellValue("estado"), "", My.Resources.accept)
        End If
    End Sub
    ''' <summary>
    ''' After confirmation, asks cambiaEstado to set IDORDER to state 01 with the given description
    ''' and a flag_aprobado='N' clause. Only a True result shows success and reloads the grid.
    ''' </summary>
    Public Sub cambiarEstado()
        If Util.confirmacion("Pregunta", "¿Esta seguro de retornar el pedido al estado Activo?") Then

            If BLPedidos.cambiaEstado(gvPedidos.GetFocusedRowCellValue("IDORDER"), gvPedidos.GetFocusedRowCellValue("idauditoria"), "01", "CAMBIO AL ESTADO ACTIVO", "flag_aprobado='N'") = True Then
                Me.AlertControl1.Show(Me, "Éxito", "Se retorno el Pedido al estado ACTIVO", "", My.Resources.accept)
                actualizar()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the configured usuario_id is "Q" or equals the focused row's idusuario,
    ''' and True otherwise. The function has no declared type, so the Boolean is returned as Object.
    ''' For example, configured ABC and row idusuario ABC gives False.
    ''' </summary>
    Public Function seguridad()
        Dim flag As Boolean = True
        Dim idusuario As String

        If ConfigurationManager.AppSettings("usuario_id") = "Q" Then
            flag = False
        Else
            idusuario = IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("idusuario")), "", gvPedidos.GetFocusedRowCellValue("idusuario"))
            If idusuario = ConfigurationManager.AppSettings("usuario_id") Then
                flag = False
            End If
        End If

        Return flag
    End Function

    ''' <summary>
    ''' Concatenating True yields the filter ok='True', which matches rows whose checkbox
    ''' gvPedidos_CellValueChanging wrote into TB. The first loop only tests whether at least one
    ''' such row exists.
    ''' </summary>
    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Dim flagEmpty As Boolean = True
        For Each row As DataRow In TB.Select("ok='" & True & "'")
            flagEmpty = False
            Exit For
        Next

        If flagEmpty Then
            Me.AlertControl1.Show(Me, "Denegado", "Debe seleccionar almenos un registro.", "", My.Resources.problema)
            Exit Sub
        End If

        ' Prints one ticket per checked row, always with Imprimir True. Each ticket is filtered by
        ' that row's idpedido.
        For Each rowOK As DataRow In TB.Select("ok='" & True & "'")
            ImprimirTicket(True, rowOK.Item("almacen"), rowOK.Item("idpedido"))
        Next
    End Sub

    ''' <summary>
    ''' Writes a 44-column text ticket: a centred header, then delivery data from the first detail
    ''' row of the order, then one code line and one name/quantity line per product, then the
    ''' quantity total. After that it hands the file to the electronic-ticket printer or the POS
    ''' port. The writer is released in Finally even if writing fails.
    ''' </summary>
    Public Sub ImprimirTicket(ByVal Imprimir As Boolean, ByVal Almacen As String, ByVal idpedido As Integer)
        Dim objWriter As System.IO.StreamWriter = Nothing
        Try
            Dim CantColumnas As Integer = 44
            Randomize()
            ' Randomize seeds from the timer and Rnd returns a Single in [0, 1). A draw of
            ' 0.7055475 names the file 0.7055475.txt under the configured print folder.
            Dim Nombre_Archivo As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            objWriter = System.IO.File.CreateText(Nombre_Archivo)
            objWriter.WriteLine(Definiciones.Centrar_Impresion("EMPRESA DEMO S.A.C.", CantColumnas))
            objWriter.WriteLine(Definiciones.Centrar_Impresion("RUC : 20000000000", CantColumnas))

            objWriter.WriteLine(StrDup(CantColumnas, "="))
            objWriter.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE SALIDA DE ALMACEN", CantColumnas))
            objWriter.WriteLine(StrDup(CantColumnas, "="))
            objWriter.WriteLine(StrDup(CantColumnas, " "))

            ' Exit For limits the header block to the first matching detail row, even when the
            ' order has several lines.
            For Each row As DataRow In TBDet.Select("idpedido='" & idpedido & "'")
                objWriter.WriteLine(("Almacén   : " & row.Item("sucursal")).PadRight(CantColumnas))
                objWriter.WriteLine(("#Pedido   : " & row.Item("idorder")).PadRight(CantColumnas))
                objWriter.WriteLine(("Engregar a: " & row.Item("entregar_a")).PadRight(CantColumnas))
                objWriter.WriteLine(("Identidad : " & row.Item("identidad")).PadRight(CantColumnas))
                objWriter.WriteLine(("Celular   : " & row.Item("celular")).PadRight(CantColumnas))

                objWriter.WriteLine("Direccion : ".PadRight(CantColumnas))
                objWriter.WriteLine(row.Item("direccion_entrega21").PadRight(CantColumnas))
                objWriter.WriteLine(row.Item("direccion_entrega22").PadRight(CantColumnas))
                objWriter.WriteLine(row.Item("direccion_entrega23").PadRight(CantColumnas))
                objWriter.WriteLine(row.Item("direccion_entrega24").PadRight(CantColumnas))
                objWriter.WriteLine(row.Item("direccion_entrega25").PadRight(CantColumnas))
                Exit For
            Next


            objWriter.WriteLine(StrDup(CantColumnas, "="))
            ' The column layout is 33 characters of description, two spaces and five for quantity:
            ' 40 characters, inside the 44-column width.
            objWriter.WriteLine((Definiciones.Centrar_Impresion("Descripcion", 33).PadRight(33)) & "  " & "Cant.".PadLeft(5))
            objWriter.WriteLine(StrDup(CantColumnas, "="))

            Dim cantidad As Integer
            Dim rowsDetalle As DataRow() = TBDet.Select("idpedido = " & idpedido)
            For Each row As DataRow In rowsDetalle
                objWriter.WriteLine(row.Item("codigo_producto").ToString.PadRight(CantColumnas))
                If row.Item("producto").ToString.Length > 33 Then
                    ' Names longer than 33 characters are cut to their first 33. With format "n",
                    ' a quantity of 2 prints as 2.00 on two-decimal cultures and is left-padded to
                    ' " 2.00". PadLeft never truncates, so wider quantities push the line past 40
                    ' characters.
                    objWriter.WriteLine(row.Item("producto").Substring(0, 33).ToString.PadRight(33) & "  " & Format(row.Item("cantidad"), "n").PadLeft(5))
                    cantidad += row.Item("cantidad")
                Else
                    objWriter.WriteLine(row.Item("producto").ToString.PadRight(33) & "  " & Format(row.Item("cantidad"), "n").PadLeft(5))
                    cantidad += row.Item("cantidad")
                End If
            Next
            objWriter.WriteLine(StrDup(CantColumnas, "="))
            objWriter.WriteLine(Definiciones.Centrar_Impresion("Total de Productos: " & cantidad, CantColumnas))
            objWriter.WriteLine(StrDup(CantColumnas, "="))
            objWriter.WriteLine("")
            objWriter.WriteLine("")
            ' The file is closed before printing so its content is flushed and it can be opened by
            ' the print step.
            objWriter.Close()

            ' When IsFacElectronica is "1", ImpresionTicket_BL prints the file and the Imprimir
            ' flag is ignored. Otherwise the file is printed only if Imprimir is True.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim BLImpresion As New ImpresionTicket_BL
                BLImpresion.ImprimirTicket(Nombre_Archivo, "", 1)
            Else
                If Imprimir Then
                    ' Shell starts the hidden print command without waiting for it. The
                    ' three-second sleep spaces out consecutive tickets sent by btnPrint.
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & Nombre_Archivo & Chr(34), AppWinStyle.Hide)
                    Threading.Thread.Sleep(3000)
                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", ex.Message)
        Finally
            If objWriter IsNot Nothing Then
                objWriter.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Fills a label template taken from BEImpresora.Codigo, writes it to a temp file and sends it
    ''' to BEImpresora.Ruta. Tipo "P" selects the order title with widths 350/300, and any other
    ''' value selects the remission-guide title with widths 300/250.
    ''' </summary>
    Public Sub ImprimerTicketBarra(ByVal BEImpresora As Impresoras_BE, ByVal tipo As String, ByVal nroDocumento As String, ByVal cliente As String, ByVal direccion As String)
        Try
            Dim columnas As Integer
            Dim cadena_impresion As String
            Dim rutaImpresora As String
            Dim objWriter As System.IO.StreamWriter
            Dim nombre_archivo As String
            Dim cadena_bruta As String

            Randomize()
            cadena_impresion = ""
            rutaImpresora = ""
            cadena_bruta = ""
            nombre_archivo = Nothing
            cadena_impresion = Nothing
            objWriter = Nothing
            rutaImpresora = BEImpresora.Codigo
            ' Rnd() * 999999 is rounded by CInt. A draw of 0.25 gives 249999.75, which becomes the
            ' file 250000.txt in the temp folder.
            nombre_archivo = System.IO.Path.GetTempPath & CInt(Rnd() * 999999.0!) & ".txt"
            objWriter = System.IO.File.CreateText(nombre_archivo)

            cadena_bruta = rutaImpresora
            If BEImpresora.Cantidad_columnas = 1 Then
                columnas = 1
            End If

            Dim strTipo As String
            If tipo = "P" Then
                strTipo = "PEDIDO"
                ' @ANCHOTITULO must be replaced before @TITULO, because @TITULO is contained in
                ' it. Reversing the order would turn @ANCHOTITULO into @ANCHO followed by the
                ' title.
                cadena_bruta = Replace(cadena_bruta, "@ANCHOTITULO", "350")
                cadena_bruta = Replace(cadena_bruta, "@ANCHOBARRA", "300")
            Else
                strTipo = "GUIA DE REMISION"
                cadena_bruta = Replace(cadena_bruta, "@ANCHOTITULO", "300")
                cadena_bruta = Replace(cadena_bruta, "@ANCHOBARRA", "250")
            End If

            cadena_bruta = Replace(cadena_bruta, "@TITULO", strTipo)
            cadena_bruta = Replace(cadena_bruta, "@NRODOCUMENTO", nroDocumento)
            cadena_bruta = Replace(cadena_bruta, "@NOMBRE", cliente)
            cadena_bruta = Replace(cadena_bruta, "@DIRECCION", direccion)

            cadena_impresion = cadena_impresion & cadena_bruta
            objWriter.Write(cadena_impresion)
            objWriter.Flush()
            objWriter.Close()
            objWriter.Dispose()

            ' Shell waits up to 5000 ms for the print command to exit before moving on.
            Shell("print /d:" & BEImpresora.Ruta & " " & Chr(34) & nombre_archivo & Chr(34), AppWinStyle.Hide, True, 5000)
            cadena_impresion = ""

            ' Only when CredencialSistema is 135 is a second fixed label printed to the same
            ' printer. Its file name has no folder, so the file is created in the process's
            ' current directory.
            If CredencialSistema = 135 Then
                nombre_archivo = CInt(Rnd() * 999999.0!) & ".txt"
                objWriter = System.IO.File.CreateText(nombre_archivo)
                cadena_impresion = "^Q40,0,0 " & vbCrLf _
                & "^W100" & vbCrLf _
                & "^AT" & vbCrLf _
                & "^L" & vbCrLf _
                & "Dy2-me-dd " & vbCrLf _
                & "Th:m:s" & vbCrLf _
                & "~D01,01,05,12,00,00 " & vbCrLf _
                & "AD,72,96,1,1,0,0,Manufactured Date: ^D ^T " & vbCrLf _
                & "AD,72,190,1,1,0,0,Expiration Date: ^D+0005.12" & vbCrLf

                objWriter.Write(cadena_impresion)
                objWriter.Flush()
                objWriter.Close()
                objWriter.Dispose()

                Shell("print /d:" & BEImpresora.Ruta & " " & Chr(34) & nombre_archivo & Chr(34), AppWinStyle.Hide, True, 5000)
            End If

            nombre_archivo = Nothing
            cadena_impresion = Nothing
            objWriter = Nothing
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Runs while the "ok" checkbox is still changing, before the grid commits the value. It copies
    ''' e.Value into every TB row whose idpedido matches the focused row, which keeps btnPrint's
    ''' ok='True' filter in step. UpdateCurrentRow then posts the edit, and this happens for a
    ''' change in any column.
    ''' </summary>
    Private Sub gvPedidos_CellValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPedidos.CellValueChanging
        If e.Column.FieldName = "ok" Then
            For Each rowDirectorio As DataRow In TB.Rows
                If gvPedidos.GetFocusedRowCellValue("idpedido") = rowDirectorio.Item("idpedido") Then
                    rowDirectorio("ok") = e.Value
                End If
            Next
        End If
        gvPedidos.UpdateCurrentRow()
    End Sub

End Class
