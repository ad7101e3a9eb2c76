' Lists transfers in state '01' not flagged for a store within a date range, loads the lines of a
' chosen transfer, and from them issues a stock exit from the origin warehouse and a matching
' entry into the destination. The list loads on the hiloDatos worker into TB and the lines load on
' BackgroundWorker1 into TBDet. Each worker's completion handler rebinds its own grid and reports
' its own error string. Moving focus to another row empties TBDet, so nuevo only accepts a
' transfer whose lines were loaded by clicking the grid after it got focus. Once DevolucionCDEdit
' confirms, its lines go to TBTemp, recepcionar checks that the transfer now shows in state '09',
' and Grabar_Parte turns TBTemp into the kardex document in BE that Kardex_BL.Nuevo saves together
' with its inverse entry.
#Region " Librerias "

Imports System
Imports System.Data
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter

#End Region


Public Class DevolucionCD
#Region " Variables a Utilizar "
    ''' <summary>
    ''' Transfers shown in gcPrincipal; each list load on hiloDatos replaces it.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Lines of the focused transfer; each detail load replaces it, and a focus change empties it.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Lines returned by DevolucionCDEdit; Grabar_Parte builds the exit's detail from them.
    ''' </summary>
    Dim TBTemp As New DataTable
    ''' <summary>
    ''' Error text caught on each worker thread (this one for the list, the next for the lines),
    ''' shown and reset by the matching completion handler.
    ''' </summary>
    Dim msg_error As String
    Dim msg_error_det As String
    ''' <summary>
    ''' Kardex document reused by every save. Grabar_Parte overwrites its header and replaces its
    ''' lines each time, but a nonzero Modo_impresion carries over.
    ''' </summary>
    Dim BE As New Kardex_BE
    ''' <summary>
    ''' Exit movement picked in recepcionar; its IdMovimiento goes on the exit and its
    ''' IdMovimiento_Inverso on the entry.
    ''' </summary>
    Dim BEMovimiento As New Almacen_Movimiento_BE
    Dim BL As New TelviZo.BusinessLogic.Reposiciones_BL
#End Region

#Region " Funciones "
    ''' <summary>
    ''' The default range runs from the first of the current month to today, so opening on the 17th
    ''' covers days 1 to 17.
    ''' </summary>
    Public Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)

        actualizar()
    End Sub


    Public Sub nuevo()

        Try
            ' Only a transfer still in state '01' can be dispatched; any other state is refused
            ' and named in the alert.
            If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "01" Then
                AlertControl1.Show(Me, "Denegado", "No puede generar una salida en el estado " & gvPrincipal.GetFocusedRowCellValue("estado"), "", My.Resources.problema)
                Exit Sub
            End If

            ' An empty TBDet means the lines were not loaded for this row (a focus change clears
            ' them) or the transfer has none.
            If TBDet.Rows.Count = 0 Then

                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Transferencia.", "", My.Resources.problema)
                Exit Sub
            End If


            Dim Objeto As New DevolucionCDEdit

            ' The dialog works on a copy, so its edits do not reach the detail grid's table.
            Objeto.TB = TBDet.Copy
            Objeto.fecha_TRF = gvPrincipal.GetFocusedRowCellValue("fecha_emision")

            Objeto.mdi = Me.MdiParent
            Objeto.idalmacen_origen = gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")
            ' Destination warehouse and branch may be null in the row; they fall back to 0, and
            ' the destination name falls back to "".
            Objeto.idalmacen_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idalmacen_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idalmacen_destino"))
            Objeto.almacen_origen = gvPrincipal.GetFocusedRowCellValue("almacen_origen")
            Objeto.almacen_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("almacen_destino")), "", gvPrincipal.GetFocusedRowCellValue("almacen_destino"))

            Objeto.idpersona = gvPrincipal.GetFocusedRowCellValue("idpersona")

            Objeto.idsucursal_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idsucursal_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idsucursal_destino"))
            Objeto.Id = gvPrincipal.GetFocusedRowCellValue("idreposicion")
            Objeto.idtipo = gvPrincipal.GetFocusedRowCellValue("idtipo")
            Objeto.tipo = gvPrincipal.GetFocusedRowCellValue("tipo")

            Objeto.idmodulo = General.eModulo.Inventarios
            Objeto.padre = Me


            Objeto.ShowDialog()
            ' Only a Tag of "1", set by the dialog, leads to the stock exit; any other close just
            ' rebinds the grids.
            If (Objeto.Tag = "1") Then
                TBTemp = Objeto.TB.Copy
                ' The dispatched transfer (now '09') gets its stock exit from the dispatched lines.
                recepcionar()
            End If
            ' TB is rebound but not reloaded here, so the dispatched transfer stays listed until
            ' actualizar runs again. TBDet is emptied, so the next dispatch needs the lines loaded
            ' again.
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

    Public Sub recepcionar()
        Try
            Dim encontrado As Boolean = False
            ' A focused row without a positive transfer id does nothing.
            If gvPrincipal.GetFocusedRowCellValue("idreposicion") > 0 Then
                Dim idkardex As Integer = gvPrincipal.GetFocusedRowCellValue("idkardex")

                Dim objFrmMensaje As New Mantenimientos.Win.Mensaje_Confirmacion
                objFrmMensaje.Titulo = "Pregunta"
                objFrmMensaje.Mensaje = "¿Está seguro de generar la salida?"

                objFrmMensaje.ShowDialog()
                ' Declining the confirmation leaves the stock untouched.
                If objFrmMensaje.Respuesta Then


                    ' idkardex now holds the transfer id used by the lookup below; the value read
                    ' earlier is discarded.
                    idkardex = gvPrincipal.GetFocusedRowCellValue("idreposicion")


                    ' The list is queried again for state '09' and the branch in the idsucursal
                    ' app setting. A missing or non-numeric setting makes CInt throw, which lands
                    ' in the Catch below. The result is kept apart from TB, which still holds the
                    ' listed transfers.
                    Dim TBRecepcion As DataTable = Reposiciones_BL.transferenciaPorTienda(deFechaInicio.EditValue, deFechaFin.EditValue, CInt(System.Configuration.ConfigurationManager.AppSettings("idsucursal")), "a.codigo_estado='09'")


                    ' Linear scan: with listed ids 12, 15 and 20 and a focused 15, the loop stops
                    ' at the second row.
                    For Each dr As DataRow In TBRecepcion.Rows
                        If dr("idreposicion") = idkardex Then
                            encontrado = True
                            Exit For
                        End If
                    Next

                    ' The transfer is missing when its date is outside the range shown, it belongs
                    ' to another branch, or it is not in state '09'.
                    If Not encontrado Then
                        AlertControl1.Show(Me, "Denegado", "Las fechas no coinciden o la transferencia ya fue atendida", "", My.Resources.problema)
                        actualizar()
                        Exit Sub
                    End If

                    ' Grabar_Parte sets Fecha and IdAlmacen again, so these two values are
                    ' overwritten.
                    BE.Fecha = Now
                    BE.IdAlmacen = gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")
                    ' Type 5 uses movement 39 and type 6 uses movement 40. Any other type leaves
                    ' by the warehouse transfer's exit (the first exit movement flagged as a transfer).
                    Select Case gvPrincipal.GetFocusedRowCellValue("idtipo")
                        Case 5
                            BEMovimiento = Almacen_Movimiento_BL.Obtener(39)
                        Case 6
                            BEMovimiento = Almacen_Movimiento_BL.Obtener(40)
                        Case Else
                            BEMovimiento = Almacen_Movimiento_BL.Obtener(Almacen_Movimiento_BL.buscaMovimento("flag_transferencia", "S", "S"))
                    End Select

                    ' Must run after the Select, because Grabar_Parte copies
                    ' BEMovimiento.IdMovimiento into BE.
                    Grabar_Parte()

                    ' The goods enter the destination warehouse by the movement's inverse (an entry), with the exit's lines at their cost, as
                    ' Mov. Internos saves a transfer.
                    Dim BEMovInverso As New Kardex_BE With {.IdAlmacen = BE.Idalmacen_destino, .idalmacen_origen = BE.IdAlmacen, .Codigo_Documento = "007", .Fecha = BE.Fecha,
                        .Fecha_traslado = BE.Fecha_traslado, .IdMovimiento = BEMovimiento.IdMovimiento_Inverso, .Codigo_Moneda = "01", .idreposicion = BE.idreposicion, .Codigo_Estado = "10"}
                    ' BEMovInverso copies warehouses, dates and idreposicion from BE, so it is
                    ' valid only after Grabar_Parte. A result of 0 is reported as a failure; any
                    ' other value passes without a message or a list refresh.
                    Dim resultado As Integer = Kardex_BL.Nuevo(BE, BEMovInverso, Nothing, Nothing, Nothing)

                    If resultado = 0 Then
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
                    End If


                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Grabar_Parte()
        ' Clearing IdKardex makes each save a new document rather than a reuse of the previous
        ' one's id.
        BE.IdKardex = Nothing
        BE.idreposicion = gvPrincipal.GetFocusedRowCellValue("idreposicion")
        BE.IdAlmacen = gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")
        BE.Idalmacen_destino = gvPrincipal.GetFocusedRowCellValue("idalmacen_destino")
        BE.Numero_Documento = 0


        BE.Numero_Serie = 0
        BE.IdAuditoria = Nothing
        BE.Codigo_Documento = "008"
        BE.Fecha = Now
        BE.Tipo_Cambio_Almacen = 0
        BE.Tipo_Persona = 0
        BE.IdPersona = 0
        BE.Nombre = ""
        BE.Glosa = ""
        BE.IdMovimiento = BEMovimiento.IdMovimiento
        BE.Direccion_entrega = ""
        BE.Codigo_Moneda = "01"
        BE.Idobra = 0
        BE.Idsucursal_referencia = Nothing
        BE.Codigo_Transportista = Nothing
        ' The first save sets the print mode to menor; later saves keep whatever value BE already
        ' holds.
        BE.Modo_impresion = IIf(BE.Modo_impresion = 0, TelviZo.BusinessEntities.Definiciones.eModoImpresion.menor, BE.Modo_impresion)
        BE.Idpersona_referencia = Nothing
        BE.Fecha_traslado = Now
        ' The exit and its inverse entry are both saved in state '10'.
        BE.Codigo_Estado = "10"

        BE.Codigo_Documento_Factura = ""
        BE.Numero_Documento_Factura = ""

        ''detalles
        Dim n As Integer = 0
        Dim DE As Kardex_BE.DetalleBE
        Dim items As New List(Of Kardex_BE.DetalleBE)

        ' Each TBTemp row becomes one line, numbered 1, 2, 3… in table order.
        For Each fila As DataRow In TBTemp.Rows

            DE = New Kardex_BE.DetalleBE
            n = n + 1
            Dim por_entregar As Decimal = 0


            ' The line's quantity is the row's por_despachar value.
            por_entregar = fila!por_despachar

            DE.Secuencia = n
            DE.Codigo_Producto = fila!codigo_producto
            DE.Codigo_producto_conversion = ""
            ' The quantity is rounded to four decimals, e.g. 2.5 becomes "2.5000", and is
            ' converted back into Cantidad's type.
            DE.Cantidad = Format(por_entregar, "n4")

            Dim precio As Decimal = 0

            ' The unit price is always 0; the movement is valued only by its cost fields below.
            DE.Precio_Unitario = precio
            DE.Valor_manual = "N"
            ' Only the first branch runs: the line leaves (and enters the destination) at the origin warehouse's average cost, its
            ' total in soles and in dollars.
            Select Case "01"
                Case "01"
                    ' With an average cost of 3.20 and a quantity of 5, Costo_Movimiento is 16.00;
                    ' the dollar cost is looked up with currency "002" and multiplied the same
                    ' way.
                    DE.Costo_Movimiento = Kardex_BL.buscarCostoPorProducto(DE.Codigo_Producto, BE.IdAlmacen) * DE.Cantidad
                    DE.Costo_MovimientoD = Kardex_BL.buscarCostoPorProductoMoneda(DE.Codigo_Producto, BE.IdAlmacen, "002") * DE.Cantidad
                Case "02"
                    DE.Costo_Movimiento = 0
                    DE.Costo_MovimientoD = 0
            End Select
            ' Trim drops the padding around the unit code read from the row.
            DE.Codigo_UniMed = Trim(fila!codigo_unimed)
            DE.Precio_venta = 0
            DE.Idmaquinaria = 0
            DE.IdOrden = 0
            DE.Glosa_detalle = ""

            DE.Partida = ""
            DE.Cantidad_Atendida_Orden_Compra = 0
            DE.IdRequerimiento = 0
            DE.Cantidad_Atendida_Requerimiento = 0
            items.Add(DE)


        Next

        ' Detalles is replaced, not appended to, so lines from an earlier save do not carry over.
        BE.Detalles = items


    End Sub
    Public Sub anular()
        ' Rows already in state '05' are skipped without a message. Annulment goes by idpartida
        ' and idauditoria, not by idreposicion.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim objFrmMensaje As New Mantenimientos.Win.Mensaje_Confirmacion
            objFrmMensaje.Titulo = "Pregunta"
            objFrmMensaje.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"

            objFrmMensaje.ShowDialog()
            If objFrmMensaje.Respuesta Then
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        ' The late-bound comparison with Nothing treats both a null id and an id of 0 as no row,
        ' so nothing happens.
        If gvPrincipal.GetFocusedRowCellValue("idreposicion") <> Nothing Then
            Dim objFrmMensaje As New Mantenimientos.Win.Mensaje_Confirmacion
            objFrmMensaje.Titulo = "Pregunta"
            objFrmMensaje.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"

            objFrmMensaje.ShowDialog()
            If objFrmMensaje.Respuesta Then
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
        ' GetTempFileName creates an empty temp file; the export goes to a second path made by
        ' appending "_datos.xls" to that name.
        Dim temp As String = My.Computer.FileSystem.GetTempFileName & "_datos" & ".xls"

        gvPrincipal.ExportToXls(temp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with whatever program is associated with .xls.
        System.Diagnostics.Process.Start(temp)
    End Sub
    Public Sub auditoria()
        ' As in eliminar, a null or zero idauditoria counts as no row selected.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' The progress item stays visible and the controls stay disabled until actualizar_fin
        ' runs. hiloDatos must not be busy, because BackgroundWorker.RunWorkerAsync throws when it
        ' is.
        beProgreso.Visibility = Windows.Forms.FormWindowState.Normal
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        'inhabilitamos los elementos
        For Each elemento As Object In GroupControl1.Controls

            If TypeOf (elemento) Is LookUpEdit Or _
              TypeOf (elemento) Is SimpleButton Or _
              TypeOf (elemento) Is DateEdit Or _
              TypeOf (elemento) Is SpinEdit Or _
              TypeOf (elemento) Is TextEdit Then
                elemento.enabled = sw
            End If

            If TypeOf (elemento) Is UC_Buscador_Nuevo Then
                elemento.enabled = sw
            End If

        Next
        'inhabilitamos botones
        For Each elemento As Object In BarManager1.Items

            If TypeOf (elemento) Is BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are left as they are. Under late binding, an
                ' unset Tag also compares equal to "".
                If elemento.tag = "" Then
                    elemento.enabled = sw
                End If
            End If
        Next


    End Sub

    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread. It keeps state '01' rows whose flag_tienda is 'N' or
            ' null, because isnull maps a missing flag to 'N'. Errors go into msg_error instead of
            ' being thrown, so the completion handler can report them.
            TB = Reposiciones_BL.transferenciaPorCentral(deFechaInicio.EditValue, deFechaFin.EditValue, "a.codigo_estado='01' and isnull(flag_tienda,'N') = 'N' ")

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        ' Runs on the UI thread once the list load ends, whether or not it failed.
        beProgreso.Visibility = Windows.Forms.FormWindowState.Minimized
        bloqueaBotones(True)

        ' msg_error is the list load's own; the detail load reports its failure in msg_error_det.
        If msg_error <> "" Then
            ' On failure TB was not reassigned, so the grid keeps its previous rows.
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub
#End Region

#Region " Botonera "
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()

    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
#End Region

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.Click
        detalle()
    End Sub

    Private Sub gvPrincipal_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvPrincipal.FocusedRowChanged
        ' Empties the table bound to the detail grid, so neither the grid nor nuevo sees the
        ' previous row's lines.
        TBDet.Clear()
    End Sub

    Public Sub detalle()
        ' A click during a running detail load is ignored. The grid is disabled so focus cannot
        ' move while detalle_inicio reads the focused row from the worker thread.
        If BackgroundWorker1.IsBusy <> True Then
            BackgroundWorker1.RunWorkerAsync()
            gcPrincipal.Enabled = False
        End If
    End Sub


    Public Sub detalle_inicio()
        Try
            ' Runs on the worker thread and swaps in a new table; detalle_fin binds it to the
            ' grid.
            TBDet = Reposiciones_BL.Listar_Todos_Detalle(gvPrincipal.GetFocusedRowCellValue("idreposicion"))
        Catch ex As Exception
            msg_error_det = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Re-enables the grid, and the buttons unless the list load (hiloDatos) is still running.
    ''' </summary>
    Public Sub detalle_fin()
        If Not hiloDatos.IsBusy Then
            beProgreso.Visibility = Windows.Forms.FormWindowState.Minimized
            bloqueaBotones(True)
        End If
        gcPrincipal.Enabled = True
        ' On failure TBDet was not replaced, and the detail grid keeps its current binding.
        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.problema)
            msg_error_det = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If

    End Sub
    Private Sub BackgroundWorker1_DoWork1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()
    End Sub
End Class
