' Lists orders in a DevExpress grid filtered by a date range and an order type, and runs actions
' on the focused row. Loading starts in inicio, which colours the grid's status conditions, sets
' the default dates and fills the type list. Every reload goes through actualizar, which disables
' the toolbar and starts BackgroundWorker1. hilo_inicio runs on the worker and leaves either a
' table in TB or a message in msg_error, and hilo_fin reads that shared state on completion. The
' row actions (edit, send for approval, annul, clone, return to active) each end by calling
' actualizar again.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports DevExpress.XtraBars

Public Class Pedidos
    ''' <summary>
    ''' Holds the error text from the worker. hilo_inicio sets it and hilo_fin reads it, so a
    ''' non-empty value means the last query failed; hilo_fin empties it again after showing it.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Result of the last query, replaced on the worker thread and only bound to gcPedidos in
    ''' hilo_fin, after the worker completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Order types offered in cbPedidoTipo, loaded once in inicio with type 4 taken out.
    ''' </summary>
    Dim TB_Tipo As New DataTable
    Dim BLPedidos As New TelviZo.BusinessLogic.Pedidos_BL
    ''' <summary>
    ''' Each toolbar button is shown only when UsuarioBL grants that access type for the Pedidos
    ''' program, and hidden otherwise; any exception during the checks is shown as a support alert.
    ''' </summary>
    Sub validaUsuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Pedidos, Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Pedidos, Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Pedidos, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Pedidos, Definiciones.eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Pedidos, Definiciones.eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs once on form load. Format conditions 0 to 9 get their back colours from the status
    ''' codes 03, 05, 10, 15, 25, 26, 29, 31, 32 and 33 in that order, so changing the grid's
    ''' condition list means changing this mapping too.
    ''' </summary>
    Sub inicio()
        Dim filas() As DataRow
        Dim fila As DataRow

        ' id_color holds an ARGB integer for Color.FromArgb. Each Select here must find a row, or
        ' filas(0) throws and the rest of inicio does not run.
        filas = General.TB_Estados.Select("codigo_estado='03'")
        gvPedidos.FormatConditions(0).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='05'")
        gvPedidos.FormatConditions(1).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        ' SedeEmpresa keeps the plain font; every other credential also draws status 05 rows with
        ' strikeout.
        Select Case General.CredencialSistema
            Case General.eCredencial.SedeEmpresa
            Case Else
                gvPedidos.FormatConditions(1).Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Strikeout, GraphicsUnit.Point, CType(0, Byte))
        End Select


        filas = General.TB_Estados.Select("codigo_estado='10'")
        gvPedidos.FormatConditions(2).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='15'")
        gvPedidos.FormatConditions(3).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='25'")
        gvPedidos.FormatConditions(4).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='26'")
        gvPedidos.FormatConditions(5).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='29'")
        gvPedidos.FormatConditions(6).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='31'")
        gvPedidos.FormatConditions(7).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='32'")
        gvPedidos.FormatConditions(8).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        filas = General.TB_Estados.Select("codigo_estado='33'")
        gvPedidos.FormatConditions(9).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        ' The default range runs from the first day of the current month to now. For example,
        ' opening the form on the 17th searches from the 1st to the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        TB_Tipo = BLPedidos.listarTodosTipo
        ' Type 4 is removed from the table before it is bound, so it can never be chosen in the
        ' combo.
        For Each fila In TB_Tipo.Select("idpedido_tipo in (4)")
            TB_Tipo.Rows.Remove(fila)
        Next
        cbPedidoTipo.Properties.DataSource = TB_Tipo
        personaliza()

        ' The list is loaded automatically only when the combo already has a value after binding.
        If cbPedidoTipo.EditValue <> Nothing Then
            actualizar()
        End If

    End Sub
    Sub personaliza()
        Select Case General.CredencialSistema
            ' Under the Elrerix credential the customer store and customer order columns are
            ' hidden.
            Case General.eCredencial.Elrerix
                colLocal.Visible = False
                colOrdenCliente.Visible = False
        End Select

    End Sub
    ''' <summary>
    ''' Sets the type to 1 on every call before checking it, so each refresh queries order type 1.
    ''' It then disables the toolbar and starts the background query. A second call while the worker
    ''' is busy is refused with an alert.
    ''' </summary>
    Sub actualizar()
        cbPedidoTipo.EditValue = 1
        If cbPedidoTipo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar tipo cliente", "error", My.Resources.problema)
            Exit Sub
        End If

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' RunWorkerAsync throws if the worker is already running, so this check has to come before
        ' it.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        ' The buttons stay disabled until hilo_fin runs, so no row action can start on a grid that
        ' is being reloaded.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnEliminar.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Exceptions are caught here and passed on through msg_error, not
    ''' thrown, so hilo_fin can tell a failure from an empty result.
    ''' </summary>
    Sub hilo_inicio()
        Try
            ' CInt makes the type clause a plain integer comparison. With type 1 the filter text
            ' is "a.idpedido_tipo =1".
            TB = BLPedidos.traerPedidos(deFechaInicio.EditValue, deFechaFin.EditValue, "a.idpedido_tipo =" & CInt(cbPedidoTipo.EditValue))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the worker finishes. It re-enables the toolbar, then either
    ''' reports the stored error, keeping the old grid data, or binds the new TB and fits the
    ''' columns.
    ''' </summary>
    Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPedidos.DataSource = TB
            gvPedidos.BestFitColumns()
        End If
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    ''' <summary>
    ''' Opens the audit view only when the focused row has an idauditoria above zero; with no row or
    ''' zero it shows an alert.
    ''' </summary>
    Sub Auditoria()
        If gvPedidos.GetFocusedRowCellValue("idauditoria") > 0 Then
            Util.Auditoria(gvPedidos.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' The new edit form shares this form's MDI parent and gets a reference to it through
        ' Padre.
        Dim V As New PedidosEdit
        V.MdiParent = Me.MdiParent
        V.Padre = Me
        V.Show()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    ''' <summary>
    ''' Opens the edit form on the focused order, passing both its idpedido and its IDORDER, with
    ''' ClienteP fixed at 1.
    ''' </summary>
    Sub editar()
        Dim V As New PedidosEdit
        V.MdiParent = Me.MdiParent
        V.Padre = Me
        V.Idpedido = gvPedidos.GetFocusedRowCellValue("idpedido")
        V.Idorder = gvPedidos.GetFocusedRowCellValue("IDORDER")
        V.ClienteP = 1
        V.Show()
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
    ''' GetTempFileName creates an empty temp file. It is deleted and only its name is reused with a
    ''' suffix, so the export gets a unique path under the temp folder. Process.Start then opens the
    ''' .xls with the program Windows associates with that extension.
    ''' </summary>
    Sub Exportar()
        Dim temporal As String = My.Computer.FileSystem.GetTempFileName
        Dim fichero As String = temporal & "_Familia_Productos.xls"
        My.Computer.FileSystem.DeleteFile(temporal)
        gvPedidos.ExportToXls(fichero)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(fichero)
    End Sub
    Private Sub gcPedidos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPedidos.Click
    End Sub
    Private Sub gcPedidos_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPedidos.DoubleClick
        editar()
    End Sub
    Private Sub btnEnvioAprobacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnvioAprobacion.ItemClick
        envioAprobacion()
    End Sub
    ''' <summary>
    ''' Sends the focused order for approval after four checks in order. The customer identity must
    ''' not be 11111111111 (shown as CLIENTES VARIOS), a row with idpedido above zero must be
    ''' focused, the status must not be 05 (annulled), and flag_aprobado must not be S. Each failed
    ''' check shows its own denial.
    ''' </summary>
    Sub envioAprobacion()
        Dim OE_Solicitud As Compra_Solicitud_BE
        Dim OE_Moneda As Moneda_BE
        Dim BL_Moneda As Moneda_BL
        Dim numero_pedido As String

        If gvPedidos.GetFocusedRowCellValue("NUMERO_IDENTIDAD") <> "11111111111" Then
            If gvPedidos.GetFocusedRowCellValue("idpedido") > 0 Then
                If gvPedidos.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                    If gvPedidos.GetFocusedRowCellValue("flag_aprobado") <> "S" Then

                        Dim f As New EnvioAprobacion
                        f.ShowDialog()
                        ' The dialog's Tag is 1 only when the user confirmed; f.codigo_usuario
                        ' then names who receives the request.
                        If f.Tag = 1 Then

                            numero_pedido = gvPedidos.GetFocusedRowCellValue("numero_pedido")
                            ' DBNull counts as 0. When both IDECOMMERCE and IDORDER are non-zero,
                            ' the request goes by order and e-commerce id through
                            ' envioAprobacion2; otherwise it goes by idpedido alone.
                            If IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDORDER")), 0, gvPedidos.GetFocusedRowCellValue("IDORDER")) Then
                                BLPedidos.envioAprobacion2(gvPedidos.GetFocusedRowCellValue("IDORDER"), gvPedidos.GetFocusedRowCellValue("IDECOMMERCE"), f.codigo_usuario)

                            Else
                                BLPedidos.envioAprobacion(gvPedidos.GetFocusedRowCellValue("idpedido"), f.codigo_usuario)


                            End If
                            AlertControl1.Show(Me, "Exito", "Se envió el Pedido N° " & numero_pedido & " para su aprobación", "", My.Resources.accept)

                            OE_Solicitud = New Compra_Solicitud_BE
                            OE_Moneda = New Moneda_BE
                            BL_Moneda = New Moneda_BL

                            actualizar()
                        End If
                        f.Dispose()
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
    ''' Statuses 01 and 29 are annulled directly. Status 25 is annulled only when every row from
    ''' ValidacionPedidos is either sent (S) with status 15 or not sent (N). For example, rows
    ''' (S,15) and (N,10) allow it, while one row (S,10) denies it. With no rows nothing happens and
    ''' no message is shown.
    ''' </summary>
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Dim dt_Movimientos As New DataTable
        Dim dr As DataRow
        If gvPedidos.GetFocusedRowCellValue("codigo_estado") = "01" Or gvPedidos.GetFocusedRowCellValue("codigo_estado") = "29" Then
            anular()
        ElseIf gvPedidos.GetFocusedRowCellValue("codigo_estado") = "25" Then
            dt_Movimientos = BLPedidos.ValidacionPedidos(gvPedidos.GetFocusedRowCellValue("idpedido"))
            Dim permitido As Boolean = True
            For Each dr In dt_Movimientos.Rows
                If dr("FLAG_ENVIADO") = "S" And dr("CODIGO_ESTADO") = "15" Then
                ElseIf dr("FLAG_ENVIADO") = "N" Then
                Else
                    permitido = False
                End If
            Next
            If dt_Movimientos.Rows.Count = 0 Then
            ElseIf permitido Then
                anular()
            Else
                AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation, annuls by order and e-commerce id or by idpedido using the same
    ''' DBNull-as-zero test as envioAprobacion, then reloads the grid. It then posts to the
    ''' "pedidos_up" queue with the configured prefix.
    ''' </summary>
    Sub anular()
        Dim numero_pedido As String
        If gvPedidos.GetFocusedRowCellValue("idpedido") > 0 Then

            Dim r As New Mensaje_Confirmacion
            numero_pedido = gvPedidos.GetFocusedRowCellValue("numero_pedido")
            r.Mensaje = "Seguro que desea Anular el Pedido N° " & numero_pedido
            r.Text = "Pregunta"
            r.ShowDialog()
            If r.Respuesta Then
                Dim Enviar As RabbitMQ.EnviarColaMQ
                If IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvPedidos.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("IDORDER")), 0, gvPedidos.GetFocusedRowCellValue("IDORDER")) Then
                    BLPedidos.Anula2(gvPedidos.GetFocusedRowCellValue("IDORDER"), gvPedidos.GetFocusedRowCellValue("IDECOMMERCE"), gvPedidos.GetFocusedRowCellValue("idpedido"), gvPedidos.GetFocusedRowCellValue("idauditoria"))
                Else
                    BLPedidos.Anula(gvPedidos.GetFocusedRowCellValue("idpedido"), gvPedidos.GetFocusedRowCellValue("idauditoria"))
                End If
                ' The row is read again after the backend call, before actualizar rebinds the
                ' grid.
                AlertControl1.Show(Me, "Éxito", "Se Anulo el documento " & gvPedidos.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                actualizar()
                ' actualizar only starts the worker, so this queue message is sent while the
                ' reload may still be running.
                Enviar = New RabbitMQ.EnviarColaMQ
                Enviar.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido_Anular, "", General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)

            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub btnClonar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        clonar()
    End Sub
    ''' <summary>
    ''' Copies the focused order into a new one. Header fields come from traerPedidoPorId and lines
    ''' from traerDetallePorId, and lines with quantity 0 are skipped.
    ''' </summary>
    Sub clonar()
        If Util.confirmacion("Clonar", "¿Esta seguro de clonar el Pedido Nro " & gvPedidos.GetFocusedRowCellValue("numero_pedido") & "?") Then
            Dim OE_Pedido As New Pedidos_BE
            Dim Entidad_Det As Pedidos_BE.DetalleBE
            Dim TBDet As New DataTable
            Dim BL_Pedido As New Pedidos_BL
            Dim Detalles As List(Of Pedidos_BE.DetalleBE)

            OE_Pedido = BL_Pedido.traerPedidoPorId(gvPedidos.GetFocusedRowCellValue("idpedido"))

            TBDet = BL_Pedido.traerDetallePorId(gvPedidos.GetFocusedRowCellValue("idpedido"))

            Dim dr As DataRow
            Dim total As Decimal

            Detalles = New List(Of Pedidos_BE.DetalleBE)
            For Each dr In TBDet.Rows
                If dr("cantidad") = 0 Then
                    Continue For
                End If
                Entidad_Det = New Pedidos_BE.DetalleBE
                Entidad_Det.CANTIDAD = dr("cantidad")
                Entidad_Det.PRECIO_UNITARIO = dr("precio_unitario")
                total = total + (dr("precio_unitario") * dr("cantidad"))
                Entidad_Det.PRECIO_PUBLICO = dr("precio_publico")
                Entidad_Det.CODIGO_PRODUCTO = dr("codigo_producto")
                ' Each cloned line starts in status 01 with nothing attended, whatever state the
                ' source line was in.
                Entidad_Det.CODIGO_ESTADO = "01"
                Entidad_Det.IMPORTE = dr("importe")
                Entidad_Det.SKU_CLIENTE = dr("sku_cliente")
                Entidad_Det.CANTIDAD_ATENDIDA = 0
                Entidad_Det.IDEMPRESA = dr("idempresa")
                Detalles.Add(Entidad_Det)
            Next
            OE_Pedido.Detalles = Detalles
            ' The clone is dated now, with due date now, and marked unapproved. The grid is
            ' reloaded only if nuevo reports success.
            OE_Pedido.FECHA = Now
            OE_Pedido.FECHA_VENCIMIENTO = Now
            OE_Pedido.FLAG_APROBADO = "N"
            If BL_Pedido.nuevo(OE_Pedido) Then
                actualizar()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns an order to active. Status 29 always goes ahead, and status 25 goes ahead under the
    ''' same movement rule as annulment. Unlike annulment, status 25 with no movement rows keeps
    ''' permitido True and goes ahead.
    ''' </summary>
    Private Sub btnRetornarGenerado_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornarGenerado.ItemClick
        Dim dt_Movimientos As New DataTable
        Dim dr As DataRow

        If gvPedidos.GetFocusedRowCellValue("codigo_estado") = "25" Then

            dt_Movimientos = BLPedidos.ValidacionPedidos(gvPedidos.GetFocusedRowCellValue("idpedido"))
            Dim permitido As Boolean = True
            For Each dr In dt_Movimientos.Rows
                If dr("FLAG_ENVIADO") = "S" And dr("CODIGO_ESTADO") = "15" Then
                ElseIf dr("FLAG_ENVIADO") = "N" Then
                Else
                    permitido = False
                End If
            Next
            If permitido Then
                cambiarEstado()
            Else
                AlertControl1.Show(Me, "Denegado", "Pedido no se puede Modificar su estado", "", My.Resources.problema)
            End If
        ElseIf gvPedidos.GetFocusedRowCellValue("codigo_estado") = "29" Then
            cambiarEstado()
        Else
            AlertControl1.Show(Me, "Denegado", "No puede cambiar el estado de un pedido en el estado " & gvPedidos.GetFocusedRowCellValue("estado"), "", My.Resources.accept)
        End If
    End Sub
    ''' <summary>
    ''' After confirmation, sets status 01 by IDORDER with the audit id and the description text.
    ''' The last argument is an extra assignment that also resets flag_aprobado to N. The grid is
    ''' refreshed only on success.
    ''' </summary>
    Sub cambiarEstado()
        If Util.confirmacion("Pregunta", "¿Esta seguro de retornar el pedido al estado Activo?") Then
            If BLPedidos.cambiaEstado(Me.gvPedidos.GetFocusedRowCellValue("IDORDER"), Me.gvPedidos.GetFocusedRowCellValue("idauditoria"), "01", "CAMBIO AL ESTADO ACTIVO", "flag_aprobado='N'") Then
                AlertControl1.Show(Me, "Éxito", "Se retorno el Pedido al estado ACTIVO", "", My.Resources.accept)
                actualizar()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns False when the configured usuario_id is "Q" or equals the focused row's idusuario,
    ''' with DBNull read as empty text, and True otherwise.
    ''' </summary>
    Public Function seguridad()
        seguridad = True
        If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
            seguridad = False
        Else
            Dim usu As String = IIf(IsDBNull(gvPedidos.GetFocusedRowCellValue("idusuario")), "", gvPedidos.GetFocusedRowCellValue("idusuario"))
            If usu = System.Configuration.ConfigurationManager.AppSettings("usuario_id") Then
                seguridad = False
            End If

        End If
    End Function
End Class
