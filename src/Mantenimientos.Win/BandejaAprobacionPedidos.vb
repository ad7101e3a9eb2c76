' Shows the orders waiting for the configured user's approval and lets that user approve,
' disapprove, annul, edit, export or resend them. One background worker loads the header rows into
' gcCabecera, and clicking a header row starts a second worker that loads that order's lines into
' TBDet and adds computed stock and diferencia columns. Approval runs only when the loaded detail
' belongs to the focused row and no line has a negative diferencia. When the row has nonzero
' IDECOMMERCE and IDORDER, the action is applied per IDORDER group or through a second business
' method. After an action the header grid is reloaded, and approve, disapprove and annul can each
' post a message to a queue named "pedidos_up" plus General.PrefijoColas.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports System.Resources
Imports DevExpress.Utils

Public Class BandejaAprobacionPedidos
    ''' <summary>
    ''' Header rows from the last header load; the grouped approval path filters this table by
    ''' IDORDER, so it must be the table the grid is showing.
    ''' </summary>
    Private TB As DataTable
    ''' <summary>
    ''' Lines of the last clicked order, extended with stock and diferencia; Nothing until a detail
    ''' load succeeds, and reset to Nothing when one fails.
    ''' </summary>
    Private TBDet As DataTable
    Private TBStock As DataTable
    ''' <summary>
    ''' Products with prices for the main warehouse, loaded once in inicio; detail lines with
    ''' tipo_interface 3 take their stock from its stock_fecha column.
    ''' </summary>
    Private TBSuministros As DataTable
    ''' <summary>
    ''' Carries the header worker's exception message to its completed handler; msg_error does the
    ''' same for the detail worker. An empty string means the work succeeded.
    ''' </summary>
    Private msje_error As String
    Private msg_error As String
    Private BLPedidos As New Pedidos_BL

    Private BLKardex As New Kardex_BL

    ''' <summary>
    ''' Written only by validarStock and read straight after it in btnAprobar_ItemClick.
    ''' </summary>
    Private flag_aprobar As Boolean = False
    ''' <summary>
    ''' idpedido of the header row whose detail was last loaded successfully; approval compares it
    ''' with the focused row so that it never judges another order's lines.
    ''' </summary>
    Private idpedidoCargado As Object = Nothing

    ''' <summary>
    ''' Refuses to start while a header load is running. Otherwise it disables approve and
    ''' disapprove until the completed handler enables them again, and it empties both grids so
    ''' stale rows can't be acted on. TBDet and idpedidoCargado are left as they are.
    ''' </summary>
    Public Sub actualizar()
        If BackgroundWorker1.IsBusy Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            Me.btnProgreso.Visibility = BarItemVisibility.Always
            Me.btnAprobar.Enabled = False
            Me.btnDesaprobar.Enabled = False
            gcCabecera.DataSource = Nothing
            gvDetalle.RefreshData()
            gcDetalle.DataSource = Nothing
            Me.gvDetalle.BestFitColumns()
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub bandejaAprobacionOC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.inicio()

    End Sub

    ''' <summary>
    ''' The units list comes first, then the asynchronous header load, then the supplies table,
    ''' which is fetched on the UI thread while the worker runs. An exception in an early step skips
    ''' the later ones and ends in a single alert.
    ''' </summary>
    Public Sub inicio()
        Try
            cbUM.DataSource = (Unidad_Medida_BL.ListaCB)
            Me.actualizar()
            Me.personaliza()

            TBSuministros = Producto_BL.TraerProductosConPrecios("", eTipoBusqueda.Ninguno, eTipoProducto.Suministros, "", "", 0, 0, eAlmacen.AlmPrincipal)
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""
        Try
            ' The user id is read from the usuario_id key in the application's appSettings.
            TB = BLPedidos.pedidosPorAprobarPorUsuario(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))


            ' A DBNull IDORDER is mapped to 0, and a missing value (Nothing) also compares equal
            ' to 0, so both use the stock query without "M". Any nonzero IDORDER passes "M".
            If IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDORDER")), 0, gvCabecera.GetFocusedRowCellValue("IDORDER")) = 0 Then
                TBStock = BLKardex.StockActual(, 0)
            Else
                TBStock = BLKardex.StockActual("M", 0)

            End If

            
        Catch ex As Exception
            msje_error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' On error the header grid stays empty, because actualizar cleared it. The buttons are enabled
    ''' again in both cases.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If msje_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            msje_error = ""
        Else
            Me.gcCabecera.DataSource = TB
            Me.gvCabecera.BestFitColumns()
        End If
        Me.btnProgreso.Visibility = BarItemVisibility.Never
        Me.btnAprobar.Enabled = True
        Me.btnDesaprobar.Enabled = True
    End Sub

    Private Sub btnAprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick

        If gvCabecera.GetFocusedRowCellValue("idpedido") > 0 Then

            ' Blocks approval until the detail of exactly the focused order has loaded. After a
            ' failed load or a click on another row, the user must wait for the new detail.
            If TBDet Is Nothing OrElse Not Object.Equals(idpedidoCargado, gvCabecera.GetFocusedRowCellValue("idpedido")) Then
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningún pedido", "error", My.Resources.problema)
                Exit Sub
            End If

            validarStock()

            If flag_aprobar Then

                Dim ms As New Mensaje_Confirmacion
                Dim codigo_pedido As String
                Dim resultado As Boolean
                codigo_pedido = gvCabecera.GetFocusedRowCellValue("documento")
                ms.Mensaje = "Seguro que desea Aprobar el Pedido N° " + codigo_pedido
                ms.Text = "Aprobación"

                ms.ShowDialog()
                resultado = ms.Respuesta
                If resultado Then


                    ' The grouped path needs both IDECOMMERCE and IDORDER nonzero, with DBNull
                    ' counted as 0. And evaluates both sides, so both cells are always read.
                    If IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvCabecera.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDORDER")), 0, gvCabecera.GetFocusedRowCellValue("IDORDER")) <> 0 Then

                        ' The filter is built from the focused value, for example IDORDER 57 gives
                        ' "IDORDER=57". It selects every loaded header row of that order so they
                        ' can be approved together.
                        Dim arrRows As DataRow() = TB.Select(("IDORDER=" & gvCabecera.GetFocusedRowCellValue("IDORDER")))
                        For Each currentRow As DataRow In arrRows


                            Dim res As Boolean
                            ' A row must also share the focused IDECOMMERCE. Each row approved
                            ' sends its own queue message and success alert, and the grid is
                            ' reloaded once after the loop.
                            If currentRow("IDECOMMERCE") = gvCabecera.GetFocusedRowCellValue("IDECOMMERCE") And currentRow("IDORDER") = gvCabecera.GetFocusedRowCellValue("IDORDER") Then

                                res = BLPedidos.aprobarPedido(CInt(currentRow("idpedido")), CInt(currentRow("idauditoria")))
                                If res Then
                                    Dim colaMQ As RabbitMQ.EnviarColaMQ
                                    colaMQ = New RabbitMQ.EnviarColaMQ
                                    colaMQ.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido_Aprobar, "", General.ConexionMQ, General.ConexionMQSQLCompact, Maquina)
                                    Me.AlertControl1.Show(Me, "Exito", "Se Aprobo el documento " & currentRow("documento"), "", My.Resources.accept)
                                End If
                            End If
                        Next
                        Me.actualizar()

                    Else
                        Dim res As Boolean
                        ' Single-order path. When aprobarPedido returns False, nothing is queued,
                        ' the grid is not reloaded and no alert is shown.
                        res = BLPedidos.aprobarPedido(gvCabecera.GetFocusedRowCellValue("idpedido"), gvCabecera.GetFocusedRowCellValue("idauditoria"))
                        If res Then
                            ' The queue message is sent here only when IDINTERFACE_PEDIDO and
                            ' IDPEDIDO_TIPO both equal "1".
                            If gvCabecera.GetFocusedRowCellValue("IDINTERFACE_PEDIDO") = "1" And gvCabecera.GetFocusedRowCellValue("IDPEDIDO_TIPO") = "1" Then
                                Dim colaMQ As RabbitMQ.EnviarColaMQ
                                colaMQ = New RabbitMQ.EnviarColaMQ
                                colaMQ.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido_Aprobar, "", General.ConexionMQ, General.ConexionMQSQLCompact, Maquina)
                            End If

                            Me.actualizar()
                            Me.AlertControl1.Show(Me, "Exito", "Se Aprobo el documento " & codigo_pedido, "", My.Resources.accept)
                        End If
                    End If

                End If
            Else

                Me.AlertControl1.Show(Me, "Error", "No puede aprobar pedidos con cantidades solicitadas superiores al stock", "error", My.Resources.problema)

            End If
        Else

            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Depends on verDetalleInicio having added and filled the diferencia column of TBDet.
    ''' </summary>
    Public Sub validarStock()
        Dim drr As DataRow
        flag_aprobar = False
        For Each drr In TBDet.Rows
            ' flag_aprobar stays False at the first line whose diferencia is below zero. An order with
            ' no detail rows ends with True. TBDet must already hold the focused order's lines, or
            ' the loop fails on Nothing.
            If drr("diferencia") < 0 Then
                Exit Sub
            End If
        Next


        flag_aprobar = True
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        editar()
    End Sub

    Private Sub btnDesaprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesaprobar.ItemClick
        desaprobar()
    End Sub

    ''' <summary>
    ''' Unlike approval, this only checks that some detail has been loaded. It does not check which
    ''' order that detail belongs to, and it does not check stock.
    ''' </summary>
    Public Sub desaprobar()
        If gvCabecera.GetFocusedRowCellValue("idpedido") > 0 Then

            If TBDet Is Nothing Then
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningún pedido", "error", My.Resources.problema)
                Exit Sub
            End If

            Dim ms As New Mensaje_Confirmacion
            Dim codigo_pedido As String
            Dim resultado As Boolean
            codigo_pedido = gvCabecera.GetFocusedRowCellValue("documento")
            ms.Mensaje = "Seguro que desea Desaprobar el Pedido N° " + codigo_pedido
            ms.Text = "Desaprobación"

            ms.ShowDialog()
            resultado = ms.Respuesta
            If resultado Then
                Dim msi As New MensajeSimpleCuadroImput
                msi.Mensaje = "Debe escribir el movito para Desaprobar el Pedido N° " + codigo_pedido
                msi.Text = "Escribir Motivo de Desaprobación"
                msi.ShowDialog()

                ' An empty reason ends the action without a message, so the order stays as it was.
                If msi.Mensaje2 <> "" Then

                    ' With nonzero IDECOMMERCE and IDORDER, desaprobarPedido2 also receives those
                    ' two values. Otherwise only idpedido, idauditoria and the reason are passed.
                    If IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvCabecera.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDORDER")), 0, gvCabecera.GetFocusedRowCellValue("IDORDER")) <> 0 Then
                        BLPedidos.desaprobarPedido2(gvCabecera.GetFocusedRowCellValue("IDORDER"), gvCabecera.GetFocusedRowCellValue("IDECOMMERCE"), gvCabecera.GetFocusedRowCellValue("idpedido"), gvCabecera.GetFocusedRowCellValue("idauditoria"), msi.Mensaje2)
                    Else
                        BLPedidos.desaprobarPedido(gvCabecera.GetFocusedRowCellValue("idpedido"), gvCabecera.GetFocusedRowCellValue("idauditoria"), msi.Mensaje2)
                    End If

                    ' The business calls return nothing that is read here, so the reload, queue
                    ' message and alert follow whenever a reason was given. codigo_pedido was read
                    ' before the reload cleared the grid.
                    Me.actualizar()

                    Dim colaMQ As RabbitMQ.EnviarColaMQ
                    colaMQ = New RabbitMQ.EnviarColaMQ
                    colaMQ.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido_Desaprobar, "", General.ConexionMQ, General.ConexionMQSQLCompact, Maquina)

                    Me.AlertControl1.Show(Me, "Exito", "Se Desaprobo el documento " & codigo_pedido, "", My.Resources.problema)
                End If
            End If
        Else

            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    ''' <summary>
    ''' Opens the edit form as a child of this form's MDI parent. Its Tag is "pedido-" plus the id,
    ''' for example "pedido-120".
    ''' </summary>
    Public Sub editar()
        If gvCabecera.GetFocusedRowCellValue("idpedido") > 0 Then
            Dim frm As New PedidosEdit()
            frm.Idpedido = gvCabecera.GetFocusedRowCellValue("idpedido")
            frm.Tag = "pedido-" & gvCabecera.GetFocusedRowCellValue("idpedido")
            frm.MdiParent = Me.MdiParent
            frm.Padre = Nothing
            frm.ClienteP = 1

            frm.Show()
        Else

            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    ''' <summary>
    ''' Needs no detail load. The choice between Anula2 and Anula follows the same
    ''' IDECOMMERCE/IDORDER test as approval.
    ''' </summary>
    Public Sub anular()
        If gvCabecera.GetFocusedRowCellValue("idpedido") > 0 Then

            Dim ms As New Mensaje_Confirmacion
            Dim codigo_pedido As String
            Dim resultado As Boolean
            codigo_pedido = gvCabecera.GetFocusedRowCellValue("documento")
            ms.Mensaje = "Seguro que desea Anular el Pedido N° " + codigo_pedido
            ms.Text = "Aprobación"

            ms.ShowDialog()
            resultado = ms.Respuesta
            If resultado Then

                If IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDECOMMERCE")), 0, gvCabecera.GetFocusedRowCellValue("IDECOMMERCE")) <> 0 And IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDORDER")), 0, gvCabecera.GetFocusedRowCellValue("IDORDER")) <> 0 Then
                    BLPedidos.Anula2(gvCabecera.GetFocusedRowCellValue("IDORDER"), gvCabecera.GetFocusedRowCellValue("IDECOMMERCE"), gvCabecera.GetFocusedRowCellValue("idpedido"), gvCabecera.GetFocusedRowCellValue("idauditoria"))
                Else
                    BLPedidos.Anula(gvCabecera.GetFocusedRowCellValue("idpedido"), gvCabecera.GetFocusedRowCellValue("idauditoria"))

                End If

                ' The alert reads documento from the focused row before actualizar empties the
                ' grid, so these two lines must stay in this order.
                Me.AlertControl1.Show(Me, "Exito", "Se Anulo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                Me.actualizar()

                Dim colaMQ As RabbitMQ.EnviarColaMQ
                colaMQ = New RabbitMQ.EnviarColaMQ
                ' The queue message is sent whatever the annul call did, because its result is not
                ' read.
                colaMQ.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido_Anular, "", General.ConexionMQ, General.ConexionMQSQLCompact, Maquina)
            End If
        Else

            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcel.ItemClick
        Exportar()
    End Sub

    Public Sub Exportar()

        ' GetTempFileName creates an empty temp file. Appending the suffix gives a second,
        ' separate path such as "…tmp3F.tmp_Productos.xls", which the export writes.
        Dim FILE_NAME As String = My.Computer.FileSystem.GetTempFileName() + "_Productos.xls"
        Me.gvCabecera.ExportToXls(FILE_NAME)

        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the shell associates with .xls.
        System.Diagnostics.Process.Start(FILE_NAME)

    End Sub

    ''' <summary>
    ''' The guards run in order: a row must be focused, codigo_estado must not be "05", and
    ''' flag_aprobado must not be "S". Each failure shows its own denial alert.
    ''' </summary>
    Private Sub btnReenvioAprobacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReenvioAprobacion.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idpedido") > 0 Then
            If gvCabecera.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                If gvCabecera.GetFocusedRowCellValue("flag_aprobado") <> "S" Then

                    Dim EnvioAprobacion As New EnvioAprobacion
                    EnvioAprobacion.ShowDialog()

                    ' The dialog reports confirmation by setting Tag to 1, and the chosen user is
                    ' read from its codigo_usuario.
                    If EnvioAprobacion.Tag = 1 Then
                        Dim documento As String = gvCabecera.GetFocusedRowCellValue("documento")
                        BLPedidos.envioAprobacion(gvCabecera.GetFocusedRowCellValue("idpedido"), EnvioAprobacion.codigo_usuario)
                        Me.AlertControl1.Show(Me, "Exito", "Se envió el documento : " & documento & " para su aprobación", "", My.Resources.accept)
                        Me.actualizar()

                    End If

                Else
                    Me.AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado", "", My.Resources.problema)
                End If
            Else
                Me.AlertControl1.Show(Me, "Denegado", "El documento esta anulado", "", My.Resources.problema)
            End If

        Else
            Me.AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
        End If

    End Sub

    Public Sub personaliza()
    End Sub
    ''' <summary>
    ''' idpedido equal to Nothing covers both no focused row and a value of 0, since Nothing
    ''' converts to 0. The grid is disabled while BackgroundWorker2 runs, so a second click can't
    ''' start it again while it is busy.
    ''' </summary>
    Public Sub verDetalle()
        If gvCabecera.GetFocusedRowCellValue("idpedido") = Nothing Then
        Else
            Me.btnProgreso.Visibility = BarItemVisibility.Always
            Me.gcCabecera.Enabled = False
            Me.gcCabecera.BackColor = Color.Red

            BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the detail worker's thread. stock and diferencia are added as Integer columns to the
    ''' freshly fetched table and zeroed before being computed.
    ''' </summary>
    Public Sub verDetalleInicio()
        Try

            TBDet = BLPedidos.traerDetallePorId(gvCabecera.GetFocusedRowCellValue("idpedido"))
            Dim TBStockDet As DataTable

            If IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("IDORDER")), 0, gvCabecera.GetFocusedRowCellValue("IDORDER")) = 0 Then
                TBStockDet = BLKardex.StockActual(, 0)
            Else
                TBStockDet = BLKardex.StockActual("M", 0)
            End If


            TBDet.Columns.Add("stock", GetType(Integer))
            TBDet.Columns.Add("diferencia", GetType(Integer))
            TBDet.AcceptChanges()
            For Each dr As DataRow In TBDet.Rows
                dr("stock") = 0
                dr("diferencia") = 0
            Next


            ' With no matching stock row, stock stays 0 and diferencia becomes minus the quantity.
            ' When several rows match, the last one wins.
            For Each dr As DataRow In TBDet.Rows
                If dr("tipo_interface") = 3 Then
                    ' The product code is put inside single quotes in the filter text.
                    Dim arrRows As DataRow() = TBSuministros.Select(("codigo_producto='" & dr("codigo_producto") & "'"))
                    For Each currentRow As DataRow In arrRows
                        dr("stock") = currentRow("stock_fecha")
                    Next
                Else

                    Dim arrRows As DataRow() = TBStockDet.Select(("codigo_producto='" & dr("codigo_producto") & "'"))
                    For Each currentRow As DataRow In arrRows
                        ' For example, kardex cantidad 3 and line cantidad 5 give stock 8 and
                        ' diferencia 3. A supplies line with stock_fecha 4 and cantidad 5 gives
                        ' diferencia -1, which blocks approval.
                        dr("stock") = currentRow("cantidad") + dr("cantidad")
                    Next
                End If
                dr("diferencia") = dr("stock") - dr("cantidad")
            Next
           
        Catch ex As Exception
            ' The message is kept for VerDetalleFin. TBDet is cleared so a partly filled table is not used.
            msg_error = ex.Message
            TBDet = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread and re-enables the header grid in every case. On error only a generic
    ''' alert is shown, and because TBDet is Nothing, approval stays blocked.
    ''' </summary>
    Public Sub VerDetalleFin()

        Me.btnProgreso.Visibility = BarItemVisibility.Never
        Me.gcCabecera.Enabled = True
        Me.gcCabecera.BackColor = Color.Transparent
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
            msg_error = ""
        Else

            Me.gcDetalle.DataSource = TBDet
            Me.gvDetalle.BestFitColumns()
            ' Focus couldn't move while the grid was disabled, so this is the order the detail was
            ' loaded for.
            idpedidoCargado = gvCabecera.GetFocusedRowCellValue("idpedido")

        End If
    End Sub

    Private Sub gcCabecera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcCabecera.Click
        verDetalle()
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        VerDetalleFin()
    End Sub

    ''' <summary>
    ''' Opens the edit form. A double click also raises Click first, so a detail load starts as
    ''' well.
    ''' </summary>
    Private Sub gcCabecera_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcCabecera.DoubleClick
        editar()
    End Sub
End Class
