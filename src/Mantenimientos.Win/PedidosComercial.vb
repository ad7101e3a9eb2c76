' Lists commercial orders in a DevExpress grid and lets the user create, edit, clone, annul, send
' for approval, export or return orders to the active state. Loading runs through a
' BackgroundWorker: actualizar disables the toolbar and starts it, hilo_inicio fills TB off the UI
' thread and stores any error in msg_error, and hilo_fin re-enables the toolbar and binds TB or
' shows the error. The row actions read their ids and state from the focused grid row, and most
' finish by calling actualizar to reload. inicio runs on load and must come first, since it
' colours the grid's format conditions, fills the order type list and sets the date range.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class PedidosComercial
    ''' <summary>
    ''' Error text written by hilo_inicio on the worker thread, then read and cleared by hilo_fin;
    ''' VB compares Nothing equal to an empty string, so an unset value also means the last load
    ''' succeeded.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Result of the last background query; hilo_inicio replaces it, and hilo_fin binds it to the
    ''' grid only when no error was recorded.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Order type list for cbPedidoTipo, loaded in inicio with type 4 removed.
    ''' </summary>
    Dim TB_Tipo As New DataTable

    ''' <summary>
    ''' Business object shared by loading, approval, annulment, validation and state changes; clonar
    ''' creates its own instance.
    ''' </summary>
    Dim BLPedidos As New Pedidos_BL

    ''' <summary>
    ''' Shows each toolbar button only when the user has the matching access type on the commercial
    ''' orders program. If a check throws, the alert is shown and the buttons after the failing one
    ''' keep their previous visibility.
    ''' </summary>
    Public Sub validaUsuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.G_Pedidos_Comerciales, Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.G_Pedidos_Comerciales, Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.G_Pedidos_Comerciales, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.G_Pedidos_Comerciales, Definiciones.eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.G_Pedidos_Comerciales, Definiciones.eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub inicio()

        Dim Dr As DataRow()

        ' Each Select must match at least one row of General.TB_Estados, because Dr(0) raises an
        ' exception on an empty result; id_color holds a packed ARGB integer for Color.FromArgb.
        Dr = General.TB_Estados.Select("codigo_estado='03'")
        ' Format conditions are addressed by position, so the designer must define at least ten of
        ' them in this order: states 03, 05, 10, 15, 25, 26, 29, 31, 32, 33 map to indexes 0
        ' through 9.
        gvPedidos.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='05'")
        gvPedidos.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Select Case General.CredencialSistema
            ' Cynera keeps the state 05 colour without the strikeout font.
            Case General.eCredencial.Cynera
            Case Else
                ' Rows in state "05" are struck through for every credential except Cynera.
                gvPedidos.FormatConditions(1).Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Strikeout, GraphicsUnit.Point, CType(0, Byte))
        End Select

        Dr = General.TB_Estados.Select("codigo_estado='10'")
        gvPedidos.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='15'")
        gvPedidos.FormatConditions(3).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='25'")
        gvPedidos.FormatConditions(4).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='26'")
        gvPedidos.FormatConditions(5).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='29'")
        gvPedidos.FormatConditions(6).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='31'")
        gvPedidos.FormatConditions(7).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='32'")
        gvPedidos.FormatConditions(8).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        Dr = General.TB_Estados.Select("codigo_estado='33'")
        gvPedidos.FormatConditions(9).Appearance.BackColor = Color.FromArgb(CInt(Dr(0).Item("id_color")))

        ' Default range runs from the first day of the current month to now, e.g. on the 18th it
        ' covers days 1 to 18.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()

        TB_Tipo = BLPedidos.listarTodosTipo

        Dim drTipo As DataRow
        ' Matching rows are collected into an array first, because removing from TB_Tipo.Rows
        ' while enumerating that same collection would raise an exception.
        Dim ListaDataRows_Tipo As DataRow() = TB_Tipo.Select("idpedido_tipo in (4)")

        For Each drTipo In ListaDataRows_Tipo
            TB_Tipo.Rows.Remove(drTipo)
        Next

        cbPedidoTipo.Properties.DataSource = TB_Tipo

        personaliza()

        ' The first load runs only when the type selector already has a value; otherwise the user
        ' starts it with Actualizar or Buscar.
        If cbPedidoTipo.EditValue <> Nothing Then actualizar()

    End Sub

    ''' <summary>
    ''' Vault hides the local and customer order columns; every other credential keeps the designer
    ''' layout.
    ''' </summary>
    Public Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Vault
                colLocal.Visible = False
                colOrdenCliente.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Starts a background reload; the toolbar stays disabled until hilo_fin runs, so no other
    ''' action or second load can start against a grid that is about to be replaced.
    ''' </summary>
    Public Sub actualizar()

        cbPedidoTipo.EditValue = 6

        If cbPedidoTipo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar tipo cliente", "error", My.Resources.problema)
            Exit Sub
        End If

        beProgreso.Visibility = BarItemVisibility.Always

        ' A BackgroundWorker cannot run twice at once; RunWorkerAsync would throw
        ' InvalidOperationException while busy, so the user is alerted instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If


        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnEliminar.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False

        ' DoWork calls hilo_inicio on a pool thread; RunWorkerCompleted calls hilo_fin back on the
        ' UI thread because the worker was started from it.
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Public Sub hilo_inicio()
        Try

            ' The filter string excludes order type 1; the dates come from the two date editors,
            ' so both must hold values CDate can convert.
            TB = BLPedidos.traerPedidos(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), " a.idpedido_tipo != 1 ")

        Catch ex As Exception
            ' The error is not rethrown here: it is kept for hilo_fin, which shows it on the UI
            ' thread.
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub hilo_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        ' On error the message is cleared so the next load starts clean, and the grid keeps its
        ' previous data.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        gcPedidos.DataSource = TB

        ' Column widths are recalculated for the newly bound data.
        gvPedidos.BestFitColumns()

    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, _
    ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, _
    ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Public Sub Auditoria()

        ' Only a positive audit id opens the audit view; any other value falls through to the
        ' alert.
        If gvPedidos.GetFocusedRowCellValue("idauditoria") > 0 Then
            Util.Auditoria(CInt(gvPedidos.GetFocusedRowCellValue("idauditoria")))
            Exit Sub
        End If
        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' The edit form opens as a sibling MDI child and receives this list through
        ' PadreComercial; unlike editar, no order ids and no ClienteP are set.
        Dim PedidoEdit As New PedidosEdit
        PedidoEdit.MdiParent = Me.MdiParent
        PedidoEdit.PadreComercial = Me
        PedidoEdit.Show()

    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    ''' <summary>
    ''' Opens the focused order for editing with its idpedido and IDORDER; CInt raises an exception
    ''' if either column is DBNull. ClienteP is set to 1 only on this path.
    ''' </summary>
    Public Sub editar()
        Dim PedidoEdit As New PedidosEdit
        PedidoEdit.MdiParent = Me.MdiParent
        PedidoEdit.PadreComercial = Me
        PedidoEdit.Idpedido = CInt(gvPedidos.GetFocusedRowCellValue("idpedido"))
        PedidoEdit.Idorder = CInt(gvPedidos.GetFocusedRowCellValue("IDORDER"))
        PedidoEdit.ClienteP = 1
        PedidoEdit.Show()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub Pedidos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    'Backgroundworker
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temporary file, deleted once its name is taken. The suffix
        ' makes the export a separate file with an .xls extension, which Process.Start then opens
        ' with its associated program.
        Dim RutaVacia As String = My.Computer.FileSystem.GetTempFileName()
        Dim RutaTmp As String = RutaVacia & "_Familia_Productos.xls"
        My.Computer.FileSystem.DeleteFile(RutaVacia)

        gvPedidos.ExportToXls(RutaTmp)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        System.Diagnostics.Process.Start(RutaTmp)
    End Sub

    Private Sub gcPedidos_Click(sender As Object, e As System.EventArgs) Handles gcPedidos.Click

    End Sub

    Private Sub gcPedidos_DoubleClick(sender As Object, e As System.EventArgs) Handles gcPedidos.DoubleClick
        editar()
    End Sub

    Private Sub btnEnvioAprobacion_ItemClick(ByVal sender As System.Object, _
                                             ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnvioAprobacion.ItemClick
        envioAprobacion()
    End Sub

    ''' <summary>
    ''' Guards run in a fixed order, each with its own message: the generic identity 11111111111 is
    ''' refused first, then a missing order, then the annulled state 05, then an already approved
    ''' order.
    ''' </summary>
    Public Sub envioAprobacion()
        If gvPedidos.GetFocusedRowCellValue("NUMERO_IDENTIDAD") <> "11111111111" Then
            If gvPedidos.GetFocusedRowCellValue("idpedido") > 0 Then
                If gvPedidos.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                    If gvPedidos.GetFocusedRowCellValue("flag_aprobado") <> "S" Then

                        Dim frmEnvioAprobacion As EnvioAprobacion = New EnvioAprobacion
                        frmEnvioAprobacion.ShowDialog()

                        ' The dialog signals confirmation by setting its Tag to 1; any other Tag
                        ' sends nothing.
                        If frmEnvioAprobacion.Tag = 1 Then
                            ' The order number is read before actualizar starts replacing the grid
                            ' data.
                            Dim numero_pedido As String = gvPedidos.GetFocusedRowCellValue("numero_pedido")

                            ' Orders with both IDECOMMERCE and IDORDER non-zero go through
                            ' envioAprobacion2; DBNull counts as 0, so IDECOMMERCE DBNull with
                            ' IDORDER 7 gives 0 <> 0, false, and envioAprobacion is used with
                            ' idpedido.
                            If IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDORDER")), 0, gvPedidos.GetFocusedRowCellValue("IDORDER")) <> 0 Then
                                BLPedidos.envioAprobacion2(CInt(gvPedidos.GetFocusedRowCellValue("IDORDER")), CInt(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), frmEnvioAprobacion.codigo_usuario)
                            Else
                                BLPedidos.envioAprobacion(CInt(gvPedidos.GetFocusedRowCellValue("idpedido")), frmEnvioAprobacion.codigo_usuario)
                            End If


                            AlertControl1.Show(Me, "Exito", "Se envió el Pedido N° " & numero_pedido & " para su aprobación", "", My.Resources.accept)

                            Dim Compra_Solicitud_BE As New Compra_Solicitud_BE
                            Dim Moneda_BE As New Moneda_BE
                            Dim Moneda_BL As New Moneda_BL

                            actualizar()

                        End If
                        ' Forms shown with ShowDialog are not disposed when closed, so it is
                        ' disposed here on both the confirmed and the cancelled path.
                        frmEnvioAprobacion.Dispose()
                    Else
                        AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado", "", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "El documento esta anulado", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No se puede enviar a aprobar pedidos con CLIENTES VARIOS", "", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Annulment depends on the focused state: 01 and 29 go straight to anular, 25 must pass the
    ''' validation rows, and any other state is refused.
    ''' </summary>
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Dim TbValidacionPedidos As New DataTable
        Dim drValidacionPedidos As DataRow

        If gvPedidos.GetFocusedRowCellValue("codigo_estado") = "01" Or gvPedidos.GetFocusedRowCellValue("codigo_estado") = "29" Then
            anular()

        ElseIf gvPedidos.GetFocusedRowCellValue("codigo_estado") = "25" Then
            'Aquellos pedidos en Estado Pendiente

            TbValidacionPedidos = BLPedidos.ValidacionPedidos(CStr(gvPedidos.GetFocusedRowCellValue("idpedido")))
            ' Annulment is allowed only if every validation row was sent and is in state 15, or
            ' was never sent. When no rows come back, nothing happens and no message is shown.
            Dim permitido As Boolean = True
            For Each drValidacionPedidos In TbValidacionPedidos.Rows
                ' Example: rows (S, 15) and (N, 10) keep permitido True; a single row (S, 10) sets
                ' it False and the annulment is refused.
                If drValidacionPedidos("FLAG_ENVIADO") = "S" And drValidacionPedidos("CODIGO_ESTADO") = "15" Then
                ElseIf drValidacionPedidos("FLAG_ENVIADO") = "N" Then
                Else
                    permitido = False
                End If
            Next
            If TbValidacionPedidos.Rows.Count > 0 Then
                If permitido Then
                    anular()
                Else
                    AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
                End If
            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
        End If


    End Sub
    ''' <summary>
    ''' Confirms with the user, annuls the focused order, reloads the list and publishes a queue
    ''' message; without a positive idpedido only the alert is shown.
    ''' </summary>
    Public Sub anular()

        If gvPedidos.GetFocusedRowCellValue("idpedido") > 0 Then

            Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
            Dim numero_pedido As String = gvPedidos.GetFocusedRowCellValue("numero_pedido")

            Mensaje_Confirmacion.Mensaje = "Seguro que desea Anular el Pedido N° " & numero_pedido
            Mensaje_Confirmacion.Text = "Pregunta"
            Mensaje_Confirmacion.ShowDialog()


            If Mensaje_Confirmacion.Respuesta Then

                ' Same routing as envioAprobacion: when both IDECOMMERCE and IDORDER are non-zero,
                ' Anula2 gets those two plus the order and audit ids; otherwise Anula uses
                ' idpedido and the audit id only.
                If IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDORDER")), 0, gvPedidos.GetFocusedRowCellValue("IDORDER")) <> 0 Then
                    BLPedidos.Anula2(CInt(gvPedidos.GetFocusedRowCellValue("IDORDER")), CInt(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), CInt(gvPedidos.GetFocusedRowCellValue("idpedido")), CInt(gvPedidos.GetFocusedRowCellValue("idauditoria")))
                Else
                    BLPedidos.Anula(CInt(gvPedidos.GetFocusedRowCellValue("idpedido")), CInt(gvPedidos.GetFocusedRowCellValue("idauditoria")))

                End If


                ' The document name still comes from the focused row, since actualizar only starts
                ' the reload and the grid is rebound later by hilo_fin.
                AlertControl1.Show(Me, "Éxito", "Se Anulo el documento " & gvPedidos.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                actualizar()


                'MQ

                Dim EnviarColaMQ As New RabbitMQ.EnviarColaMQ
                ' The message goes to the pedidos_up queue with the configured prefix; because
                ' actualizar runs in the background, it is sent while the reload may still be
                ' running.
                EnviarColaMQ.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido_Anular, "", _
                                       General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)

            End If

            ' Leaves after the confirmation dialog whether or not the user accepted, so the
            ' no-selection alert shows only when idpedido is not positive.
            Exit Sub
        End If

        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)


    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnClonar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        clonar()
    End Sub

    ''' <summary>
    ''' Builds a new order from the focused one: header and details are reloaded by idpedido through
    ''' the business layer, not taken from the grid.
    ''' </summary>
    Public Sub clonar()

        If Util.confirmacion("Clonar", "¿Esta seguro de clonar el Pedido Nro " & gvPedidos.GetFocusedRowCellValue("numero_pedido") & "?") = True Then

            Dim Pedidos_BE As New Pedidos_BE
            Dim Pedidos_BL As New Pedidos_BL

            Pedidos_BE = Pedidos_BL.traerPedidoPorId(gvPedidos.GetFocusedRowCellValue("idpedido"))

            Dim TbDetalleClon As New DataTable
            TbDetalleClon = Pedidos_BL.traerDetallePorId(CInt(gvPedidos.GetFocusedRowCellValue("idpedido")))

            Dim importeneto As Decimal

            Dim ListaDetalle As New List(Of Pedidos_BE.DetalleBE)
            For Each dr As DataRow In TbDetalleClon.Rows

                ' Lines with zero quantity are dropped; e.g. details with quantities 2, 0 and 5
                ' produce a clone with two lines.
                If dr("cantidad") = 0 Then
                Else
                    Dim Detalle As New Pedidos_BE.DetalleBE

                    Detalle.CANTIDAD = dr("cantidad")
                    Detalle.PRECIO_UNITARIO = dr("precio_unitario")

                    importeneto += dr("precio_unitario") * dr("cantidad")

                    Detalle.PRECIO_PUBLICO = dr("precio_publico")
                    Detalle.CODIGO_PRODUCTO = dr("codigo_producto")
                    ' Each copied line restarts in state 01 with nothing attended, while prices,
                    ' product, customer SKU, amount and company are kept.
                    Detalle.CODIGO_ESTADO = "01"
                    Detalle.IMPORTE = dr("importe")
                    Detalle.SKU_CLIENTE = dr("sku_cliente")
                    Detalle.CANTIDAD_ATENDIDA = 0
                    Detalle.IDEMPRESA = dr("idempresa")

                    ListaDetalle.Add(Detalle)

                End If
            Next

            Pedidos_BE.Detalles = ListaDetalle

            ' The clone is dated now, due now and unapproved; the other header fields come as
            ' traerPedidoPorId returned them.
            Pedidos_BE.FECHA = Now()
            Pedidos_BE.FECHA_VENCIMIENTO = Now()
            Pedidos_BE.FLAG_APROBADO = "N"


            ' The list reloads only when nuevo reports success; a False result shows nothing.
            If Pedidos_BL.nuevo(Pedidos_BE) = True Then
                actualizar()
            End If

        End If
    End Sub

    ''' <summary>
    ''' For state 25, returning to active uses the same validation rows as annulment; state 29 goes
    ''' straight through, and any other state is refused.
    ''' </summary>
    Private Sub btnRetornarGenerado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornarGenerado.ItemClick
        Dim TbValidacionPedidos As New DataTable
        Dim drValidacionPedidos As DataRow

        If gvPedidos.GetFocusedRowCellValue("codigo_estado") = "25" Then
            TbValidacionPedidos = BLPedidos.ValidacionPedidos(CStr(gvPedidos.GetFocusedRowCellValue("idpedido")))
            Dim permitido As Boolean = True
            For Each drValidacionPedidos In TbValidacionPedidos.Rows
                If drValidacionPedidos("FLAG_ENVIADO") = "S" And drValidacionPedidos("CODIGO_ESTADO") = "15" Then
                ElseIf drValidacionPedidos("FLAG_ENVIADO") = "N" Then
                Else
                    permitido = False
                End If
            Next

            ' Unlike btnAnular, an empty validation result keeps permitido True, so an order in
            ' state 25 with no validation rows can still be returned to active.
            If permitido Then
                cambiarEstado()
            Else
                AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
            End If

        ElseIf gvPedidos.GetFocusedRowCellValue("codigo_estado") = "29" Then
            cambiarEstado()
        Else
            ' The refusal names the focused row's estado text.
            AlertControl1.Show(Me, "Denegado", "No puede cambiar el estado de un pedido en el estado " & gvPedidos.GetFocusedRowCellValue("estado"), "", My.Resources.accept)
        End If


    End Sub

    Public Sub cambiarEstado()

        If Util.confirmacion("Pregunta", "¿Esta seguro de retornar el pedido al estado Activo?") = True Then

            ' The order is identified by IDORDER together with its audit id; the success alert and
            ' the reload follow only a True result.
            If BLPedidos.cambiaEstado(CInt(gvPedidos.GetFocusedRowCellValue("IDORDER")), CInt(gvPedidos.GetFocusedRowCellValue("idauditoria")), "01", "CAMBIO AL ESTADO ACTIVO", "flag_aprobado='N'") = True Then
                AlertControl1.Show(Me, "Éxito", "Se retorno el Pedido al estado ACTIVO", "", My.Resources.accept)
                actualizar()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Returns True unless the configured usuario_id is Q or equals the focused row's idusuario,
    ''' where DBNull becomes an empty string. E.g. setting 12 with row idusuario 12 gives False, and
    ''' row 7 gives True. With no As clause, the result is an Object holding a Boolean.
    ''' </summary>
    Public Function seguridad()
        seguridad = True
        'TEMPORAL
        If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
            seguridad = False
            Exit Function
        End If


        Dim idusuario As String = IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("idusuario")) = True, "", gvPedidos.GetFocusedRowCellValue("idusuario"))
        If idusuario = System.Configuration.ConfigurationManager.AppSettings("usuario_id") Then
            seguridad = False
            Exit Function
        End If

    End Function

End Class
