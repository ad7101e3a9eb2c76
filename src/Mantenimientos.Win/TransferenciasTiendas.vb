' Lists the store transfers in state '01' for the branch set in the idsucursal app setting and the
' chosen date range, loads a transfer's lines when the grid is clicked, and lets the user
' dispatch, void or delete one. The list and detail loads run on two background workers (hiloDatos
' and BackgroundWorker1); each worker writes its own table and error field, and its completion
' handler shows the result on the form. Dispatching needs a set order: the lines must be loaded
' into TBDet, TransferenciaTiendaEdit must confirm and return the edited lines into TBTemp, and
' then recepcionar picks a movement. After that, Grabar_Parte builds the exit from the focused row
' and TBTemp, and the exit and its inverse entry are saved in one Kardex_BL.Nuevo call.
' ValidarColas checks pending queue records and either resends them or marks them as updated.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraBars
Public Class TransferenciasTiendas

    ''' <summary>
    ''' Holds the listed transfers. actualizar_inicio replaces the whole table on the worker thread,
    ''' and actualizar_fin rebinds it to gcPrincipal.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Holds the lines of the focused transfer. detalle_inicio replaces it, and it is cleared
    ''' whenever the focused row changes, so nuevo refuses to dispatch until the lines are reloaded.
    ''' </summary>
    Private TBDet As New DataTable
    ''' <summary>
    ''' Holds the lines returned by the edit form. Grabar_Parte reads their por_despachar,
    ''' codigo_producto and codigo_unimed columns.
    ''' </summary>
    Private TBTemp As New DataTable

    ''' <summary>
    ''' A non-empty value means the list load failed. msg_error_det plays the same role for the
    ''' detail load, and each is shown and reset by its own completion handler.
    ''' </summary>
    Private msg_error As String
    Private msg_error_det As String

    ''' <summary>
    ''' BE is reused for every dispatch made from this form. Grabar_Parte overwrites its header and
    ''' replaces Detalles, but a nonzero Modo_impresion carries over from an earlier call.
    ''' </summary>
    Dim BE As New Kardex_BE
    ''' <summary>
    ''' recepcionar sets this before calling Grabar_Parte. Its IdMovimiento goes into the exit, and
    ''' its IdMovimiento_Inverso goes into the paired entry.
    ''' </summary>
    Dim BEMovimiento As New Almacen_Movimiento_BE
    ''' <summary>
    ''' This instance is used only for Anula and eliminar; the other calls go through shared members
    ''' of Reposiciones_BL.
    ''' </summary>
    Dim BL As New TelviZo.BusinessLogic.Reposiciones_BL

    ''' <summary>
    ''' ValidarColas fills this with the records returned by TraerDataSqlCompact("NO") and marks
    ''' each record's validado column as OK or NO.
    ''' </summary>
    Dim TbArchivos As New DataTable
    Dim Path As String = "C:\\Torberio-Data\\"

    Public Property rutaArchivo As String

    Private NombreColasTrf As String
    Private IdReposicionTrf As String
    Private NroSecuenciaTrf As String
    Private ColaTxtTrf As String

    ''' <summary>
    ''' Sets the range to run from the first of the current month to today; on 17 March, for
    ''' example, it gives 1 March to 17 March. It then starts the list load.
    ''' </summary>
    Public Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    ''' <summary>
    ''' Checks run in this order: the focused transfer must be in state '01', its lines must be
    ''' loaded, and its queue state must not be '06'. In the '06' case the list is reloaded so the
    ''' user sees the current state.
    ''' </summary>
    Public Sub nuevo()
        Try

            If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "01" Then
                AlertControl1.Show(Me, "Denegado", "No puede generar una salida en el estado " & gvPrincipal.GetFocusedRowCellValue("estado"), "", My.Resources.problema)
                Exit Sub
            End If

            If TBDet.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Transferencia.", "", My.Resources.problema)
                Exit Sub
            End If

            If gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO_COLA") = "06" Then
                AlertControl1.Show(Me, "Procesando", "La Transferencia Nro " & gvPrincipal.GetFocusedRowCellValue("idreposicion") & " se esta procesando, porvafor espere", "", My.Resources.process)
                actualizar()
                Exit Sub
            End If


            ' The form gets a copy of TBDet, so its edits never touch the loaded lines. A DBNull
            ' destination id or branch becomes 0, and a DBNull destination name becomes an empty
            ' string.
            Dim frm As New TransferenciaTiendaEdit
            frm.TB = TBDet.Copy
            frm.fecha_TRF = CDate(gvPrincipal.GetFocusedRowCellValue("fecha_emision"))
            frm.mdi = Me.MdiParent
            frm.idalmacen_origen = CInt(gvPrincipal.GetFocusedRowCellValue("idalmacen_origen"))
            frm.idalmacen_destino = CInt(IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idalmacen_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idalmacen_destino")))
            frm.almacen_origen = gvPrincipal.GetFocusedRowCellValue("almacen_origen")
            frm.almacen_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("almacen_destino")), "", gvPrincipal.GetFocusedRowCellValue("almacen_destino"))
            frm.idpersona = CInt(gvPrincipal.GetFocusedRowCellValue("idpersona"))
            frm.idsucursal_destino = CInt(IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idsucursal_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idsucursal_destino")))
            frm.Id = CInt(gvPrincipal.GetFocusedRowCellValue("idreposicion"))
            frm.idtipo = CInt(gvPrincipal.GetFocusedRowCellValue("idtipo"))
            frm.tipo = CStr(gvPrincipal.GetFocusedRowCellValue("tipo"))
            frm.padre = Me
            frm.ShowDialog()

            ' The form sets Tag to "1" only when the user confirms. Any other value skips the
            ' stock movement, but the grids are still reset below.
            If frm.Tag = "1" Then
                TBTemp = frm.TB.Copy
                ' The dispatched transfer (now '09') gets its stock exit from the dispatched lines.
                recepcionar()
            End If

            ' Detaching and then reattaching the sources makes both grids redraw. Because TBDet is
            ' emptied, another dispatch needs the grid to be clicked again.
            gcPrincipal.DataSource = Nothing
            gcDetalle.DataSource = Nothing
            gcPrincipal.DataSource = TB
            gcPrincipal.RefreshDataSource()
            TBDet.Clear()
            gcDetalle.DataSource = TBDet
            gcDetalle.RefreshDataSource()
            gvPrincipal.BestFitColumns()
            gvPrincipal.RefreshData()
            gvPrincipal.UpdateCurrentRow()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Works only when the focused idreposicion is above zero and the user confirms. An id of 0
    ''' from Kardex_BL.Nuevo is reported as an error, while any nonzero id finishes with no message.
    ''' </summary>
    Public Sub recepcionar()
        Dim IdMovimiento As Int32
        Try
            Dim EncontroPedido As Boolean = False
            If gvPrincipal.GetFocusedRowCellValue("idreposicion") > 0 Then
                IdMovimiento = gvPrincipal.GetFocusedRowCellValue("idkardex")

                Dim frm As New Mensaje_Confirmacion
                frm.Titulo = "Pregunta"
                frm.Mensaje = "¿Está seguro de generar la salida?"
                frm.ShowDialog()

                If frm.Respuesta = True Then
                    ' IdMovimiento first held idkardex and is overwritten here; the search below
                    ' compares against idreposicion.
                    IdMovimiento = gvPrincipal.GetFocusedRowCellValue("idreposicion")
                    ' The transfer is re-read from the current date range, this time filtered to
                    ' state '09'. If it is no longer there, the exit is refused. This query's
                    ' result is kept apart from TB, which still holds the listed transfers.
                    Dim TBRecepcion As DataTable = Reposiciones_BL.transferenciaPorTienda(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), System.Configuration.ConfigurationManager.AppSettings("idsucursal"), "a.codigo_estado='09'")
                    ' The loop stops at the first row whose id matches the focused transfer.
                    For Each item As DataRow In TBRecepcion.Rows
                        If item("idreposicion") = IdMovimiento Then
                            EncontroPedido = True
                            Exit For
                        End If
                    Next
                    If EncontroPedido = False Then
                        AlertControl1.Show(Me, "Denegado", "Las fechas no coinciden o la transferencia ya fue atendida", "", My.Resources.problema)
                        actualizar()
                        Exit Sub
                    End If

                    ' Grabar_Parte sets both of these values again, so the exit always uses the
                    ' focused row's origin warehouse.
                    BE.Fecha = Now
                    BE.IdAlmacen = CInt(gvPrincipal.GetFocusedRowCellValue("idalmacen_origen"))

                    ' idtipo 5 and 6 have their own movements; the other transfers leave by the
                    ' warehouse transfer's exit (the first exit movement flagged as a transfer).
                    Select Case gvPrincipal.GetFocusedRowCellValue("idtipo")
                        Case 5
                            BEMovimiento = Almacen_Movimiento_BL.Obtener(39)
                        Case 6
                            BEMovimiento = Almacen_Movimiento_BL.Obtener(40)
                        Case Else
                            BEMovimiento = Almacen_Movimiento_BL.Obtener(Almacen_Movimiento_BL.buscaMovimento("flag_transferencia", "S", "S"))
                    End Select

                    ' This must run after BEMovimiento is chosen, because it copies
                    ' BEMovimiento.IdMovimiento and uses BE.IdAlmacen for costs. It also fills the
                    ' BE fields that the entry below copies: destination, idreposicion and
                    ' Fecha_traslado.
                    Grabar_Parte()

                    ' The goods enter the destination warehouse by the movement's inverse (an entry), with the exit's lines at their cost, as
                    ' Mov. Internos saves a transfer.
                    Dim BEMovInverso As New Kardex_BE With {.IdAlmacen = BE.Idalmacen_destino, .idalmacen_origen = BE.IdAlmacen, .Codigo_Documento = "007", .Fecha = BE.Fecha,
                        .Fecha_traslado = BE.Fecha_traslado, .IdMovimiento = BEMovimiento.IdMovimiento_Inverso, .Codigo_Moneda = "01", .idreposicion = BE.idreposicion, .Codigo_Estado = "10"}
                    Dim id As Int32
                    id = Kardex_BL.Nuevo(BE, BEMovInverso, Nothing, Nothing, Nothing)

                    ' Only the returned id is checked; an exception thrown in this block goes to
                    ' the handler below with its message.
                    If id = 0 Then
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
                    End If
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds BE as an exit document "008" in state "10". Header fields not taken from the
    ''' focused row are reset to zero or empty, and each TBTemp row becomes one detail line.
    ''' </summary>
    Public Sub Grabar_Parte()
        With BE
            .IdKardex = 0
            .idreposicion = CInt(gvPrincipal.GetFocusedRowCellValue("idreposicion"))
            .IdAlmacen = CInt(gvPrincipal.GetFocusedRowCellValue("idalmacen_origen"))
            .Idalmacen_destino = CInt(gvPrincipal.GetFocusedRowCellValue("idalmacen_destino"))
            .Numero_Documento = 0
            .Numero_Serie = 0
            .IdAuditoria = 0
            .Codigo_Documento = "008"
            .Fecha = Now
            .Tipo_Cambio_Almacen = 0
            .Tipo_Persona = 0
            .IdPersona = 0
            .Nombre = ""
            .Glosa = ""
            .IdMovimiento = BEMovimiento.IdMovimiento
            .Direccion_entrega = ""
            .Codigo_Moneda = "01"
            .Idobra = 0
            .Idsucursal_referencia = 0
            .Codigo_Transportista = 0
            ' A Modo_impresion of 0 becomes Una_Cara, and any other value left from an earlier
            ' dispatch is kept.
            .Modo_impresion = CInt(IIf(.Modo_impresion = 0, Definiciones.eModoImpresion.Una_Cara, .Modo_impresion))
            .Idpersona_referencia = 0
            .Fecha_traslado = Now
            .Codigo_Estado = "10" ''PENDIENTE DE RECEPCION EN ALMACEN DESTINO
            .Codigo_Documento_Factura = ""
            .Numero_Documento_Factura = ""
        End With
        ''detalle
        Dim i As Int32 = 0
        Dim lista As New List(Of Kardex_BE.DetalleBE)
        Dim B As Kardex_BE.DetalleBE
        Const codigo_moneda As String = "01"
        ' Secuencia counts from 1 in TBTemp row order. Rows whose por_despachar is 0 are still
        ' added, as zero-quantity lines.
        For Each row As DataRow In TBTemp.Rows
            B = New Kardex_BE.DetalleBE
            i += 1
            Dim porRecepcionar As Decimal = 0
            porRecepcionar = row("por_despachar")
            With B
                .Secuencia = i
                .Codigo_Producto = CStr(row("codigo_producto"))
                .Codigo_producto_conversion = ""
                ' Rounds to four decimals through a formatted string; for example, 2.34567 becomes
                ' "2.3457" and then 2.3457.
                .Cantidad = CDec(Format(porRecepcionar, "n4"))
                Dim Precio_Unitario As Decimal = 0
                .Precio_Unitario = Precio_Unitario
                .Valor_manual = "N"
                Const CostoMovimiento As Decimal = 0
                ' codigo_moneda is the constant "01", so only the first branch runs: the line leaves (and enters the
                ' destination) at the origin warehouse's average cost, its total in soles and in dollars.
                Select Case codigo_moneda
                    Case "01"
                        ' Each total is the unit cost returned for the product in the origin
                        ' warehouse multiplied by the quantity; a cost of 3.50 and a quantity of
                        ' 4, for example, give 14.00.
                        .Costo_Movimiento = Kardex_BL.buscarCostoPorProducto(.Codigo_Producto, BE.IdAlmacen) * .Cantidad
                        .Costo_MovimientoD = Kardex_BL.buscarCostoPorProductoMoneda(.Codigo_Producto, BE.IdAlmacen, "002") * .Cantidad
                    Case "02"
                        .Costo_Movimiento = CostoMovimiento
                        .Costo_MovimientoD = CostoMovimiento
                End Select
                ' Trimming removes padding around the unit code taken from the row.
                .Codigo_UniMed = Trim(CStr(row("codigo_unimed")))
                .Precio_venta = 0
                .Idmaquinaria = 0
                .IdOrden = 0

                .Glosa_detalle = ""
                .Partida = ""
                .Cantidad_Atendida_Orden_Compra = 0
                .IdRequerimiento = 0
                .Cantidad_Atendida_Requerimiento = 0
            End With
            lista.Add(B)
        Next
        BE.Detalles = lista
    End Sub
    ''' <summary>
    ''' Any state other than '05' goes on to confirmation. Anula receives the transfer id and its
    ''' idauditoria, and the list is reloaded only when Anula succeeds.
    ''' </summary>
    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            frm.ShowDialog()
            If frm.Respuesta = True Then
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idreposicion"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub eliminar()
        ' Goes ahead only when the focused row has a transfer id; the list is reloaded only after
        ' a successful delete.
        If gvPrincipal.GetFocusedRowCellValue("idreposicion") <> Nothing Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            frm.ShowDialog()
            If frm.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idreposicion")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If

        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temporary file; adding "_datos.xls" to its path gives a
        ' new file name next to it for each export. Process.Start then opens that file with its
        ' associated program.
        Dim directory As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(directory)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(directory)
    End Sub

    Public Sub auditoria()
        ' The audit view opens only when the focused row has an idauditoria.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the progress item and locks the controls, then starts hiloDatos. The query runs in
    ''' actualizar_inicio on the worker, and actualizar_fin unlocks the controls.
    ''' </summary>
    Public Sub actualizar()
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Toggles the editors, buttons and UC_Buscador_Nuevo controls placed directly in
    ''' GroupControl1. It also toggles the large bar buttons whose Tag is empty; buttons with a tag
    ''' keep their state.
    ''' </summary>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each c In GroupControl1.Controls
            If TypeOf c Is LookUpEdit Or TypeOf c Is SimpleButton Or TypeOf c Is DateEdit Or TypeOf c Is SpinEdit Or TypeOf c Is TextEdit Then
                c.enabled = sw
            End If
            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If
        Next

        For Each i In BarManager1.Items
            If TypeOf i Is BarLargeButtonItem Then
                If i.tag = "" Then
                    i.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' The filter limits the list to state '01'. The branch comes from the idsucursal app
            ' setting, and a failure is kept in msg_error, not thrown.
            TB = Reposiciones_BL.transferenciaPorTienda(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), System.Configuration.ConfigurationManager.AppSettings("idsucursal"), "a.codigo_estado='01'")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        ' msg_error is the list load's own (the detail load has msg_error_det) and is cleared once it has been shown.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' fecha_vence is computed only in the loaded table as the emission date plus two
            ' weeks; an emission on 3 March, for example, gives 17 March.
            For Each item As DataRow In TB.Rows
                item("fecha_vence") = DateAdd(DateInterval.WeekOfYear, 2, CDate(item("fecha_emision")))
            Next

            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.Click
        detalle()
    End Sub

    ''' <summary>
    ''' Clearing the lines here stops nuevo from dispatching one transfer with another transfer's
    ''' lines.
    ''' </summary>
    Private Sub gvPrincipal_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvPrincipal.FocusedRowChanged
        TBDet.Clear()
    End Sub

    ''' <summary>
    ''' A click while a detail load is running is ignored. The grid is disabled so the focused row
    ''' cannot change until detalle_fin runs.
    ''' </summary>
    Public Sub detalle()
        If BackgroundWorker1.IsBusy Then
        Else

            BackgroundWorker1.RunWorkerAsync()
            gcPrincipal.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the lines of the row that is focused when the worker runs; a failure is kept in
    ''' msg_error_det.
    ''' </summary>
    Public Sub detalle_inicio()
        Try
            TBDet = Reposiciones_BL.Listar_Todos_Detalle(gvPrincipal.GetFocusedRowCellValue("idreposicion"))
        Catch ex As Exception
            msg_error_det = ex.Message
        End Try
    End Sub

    Public Sub detalle_fin()
        ' The progress item and controls are restored only when the list load is not running, so a
        ' detail load that finishes first does not unlock controls the list load has locked.
        If Not hiloDatos.IsBusy Then
            beProgreso.Visibility = BarItemVisibility.Never
            bloqueaBotones(True)
        End If
        gcPrincipal.Enabled = True

        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.problema)
            msg_error_det = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()
    End Sub

    ''' <summary>
    ''' Makes two passes over the pending records. The first asks VerificarCola about the key
    ''' queue-IDORDER-group, and only an exact "OK" reply marks a record as validated. The second
    ''' resends each NO record with its txt payload and the key IDORDER,group, and passes each OK
    ''' record to ActualizaSqlCompact.
    ''' </summary>
    Public Sub ValidarColas()

        TbArchivos.Clear()
        TbArchivos = Reposiciones_BL.TraerDataSqlCompact("NO")

        For Each row As DataRow In TbArchivos.Rows
            If Reposiciones_BL.VerificarCola(row("queue") & "-" & row("IDORDER") & "-" & row("group")) = "OK" Then
                row("validado") = "OK"
            Else
                row("validado") = "NO"
            End If

        Next

        ' One sender is created and reused for every resend in the loop below.
        Dim Qr As New RabbitMQ.EnviarColaMQ
        For Each row As DataRow In TbArchivos.Rows

            If row("validado") = "NO" Then
                Qr.sendQueueReenvioTransferencias(row("queue"), row("txt"), row("IDORDER") & "," & row("group"), General.ConexionMQ(), Definiciones.Maquina())

            ElseIf row("validado") = "OK" Then
                '' ENVIARLO A LA TABLA DE ESTADO DE SEGUIMIENTO
                Reposiciones_BL.ActualizaSqlCompact(row("queue"), row("IDORDER"), row("group"))
            End If

        Next

    End Sub

End Class
