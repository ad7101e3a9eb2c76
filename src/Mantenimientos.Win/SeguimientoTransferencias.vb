' Tracks store-to-store transfers for the branch in the idsucursal app setting. One background
' worker loads the transfer list for the date range into the main grid, and a second worker loads
' the focused transfer's lines into the detail grid. nuevo opens an edit dialog on a copy of those
' lines and keeps the accepted result in TBTemp. recepcionar checks that the transfer is still in
' state 09, builds a kardex document from TBTemp in Grabar_Parte and saves it. Both workers pass
' failures to their completion handlers through msg_error, and those handlers update the UI.
Imports System.Configuration
Imports Reportes.Win
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class SeguimientoTransferencias
    ''' <summary>
    ''' Transfer list bound to the main grid. actualizar_inicio fills it off the UI thread, and
    ''' recepcionar replaces it with its state-09 check query without rebinding the grid.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Lines of the focused transfer, reloaded by detalle_inicio. nuevo refuses to open the dialog
    ''' while it is empty.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Lines accepted in the edit dialog and the only source Grabar_Parte reads. It is reset to an
    ''' empty table when the focused row changes and after a successful save, and an empty table
    ''' yields a document with no details.
    ''' </summary>
    Dim TBTemp As New DataTable
    ''' <summary>
    ''' Error text handed from either worker to its completion handler. Empty means success, and the
    ''' handler clears it after showing it.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Kardex header reused across saves. Grabar_Parte resets each field it sends except
    ''' Modo_impresion, which keeps any earlier value.
    ''' </summary>
    Dim BE As New Kardex_BE
    ''' <summary>
    ''' Movement chosen by transfer type in recepcionar. For a type other than 5 or 6 it keeps the
    ''' previous save's value or the new default instance.
    ''' </summary>
    Dim BEMovimiento As New Almacen_Movimiento_BE
    Dim BL As Object

    Public Sub inicio()
        ' The default range runs from the first of the current month to today, so on day 20 it
        ' covers days 1 to 20.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Public Sub nuevo()
        Try
            ' Only transfers in state 01 may get a dispatch. The alert takes the state name from
            ' the same focused row.
            If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "01" Then
                AlertControl1.Show(Me, "Denegado", "No puede generar una salida en el estado " & gvPrincipal.GetFocusedRowCellValue("estado"), "", My.Resources.problema)
                Exit Sub
            End If
            If TBDet.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Transferencia.", "", My.Resources.problema)
                Exit Sub
            End If
            ' The dialog edits a copy, so TBDet and the detail grid stay unchanged.
            Dim edit As New LiquidacionConsignacionEdit
            edit.TB = TBDet.Copy
            edit.fecha_TRF = gvPrincipal.GetFocusedRowCellValue("fecha_emision")
            edit.mdi = Me.MdiParent
            edit.idalmacen_origen = gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")
            edit.idalmacen_destino = gvPrincipal.GetFocusedRowCellValue("idalmacen_destino")
            edit.almacen_origen = gvPrincipal.GetFocusedRowCellValue("almacen_origen")
            edit.almacen_destino = gvPrincipal.GetFocusedRowCellValue("almacen_destino")
            edit.idpersona = gvPrincipal.GetFocusedRowCellValue("idpersona")
            edit.idsucursal_destino = gvPrincipal.GetFocusedRowCellValue("idsucursal_destino")
            edit.idtipo = gvPrincipal.GetFocusedRowCellValue("idtipo")
            edit.padre = Me
            edit.ShowDialog()
            ' Only an accepted dialog (Tag "1") replaces TBTemp. Otherwise the lines from an
            ' earlier accepted dialog for this transfer stay and would be used by the next dispatch.
            If edit.Tag = "1" Then
                TBTemp = edit.TB.Copy
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub recepcionar()
        Try
            Dim IDR As Int32
            Dim flag As Boolean = False
            ' A focused row whose replenishment id is zero skips the whole action without any
            ' message.
            If gvPrincipal.GetFocusedRowCellValue("idreposicion") > 0 Then
                IDR = gvPrincipal.GetFocusedRowCellValue("idkardex")
                Dim f As New Mensaje_Confirmacion
                f.Titulo = "Pregunta"
                f.Mensaje = "¿Está seguro de generar la salida?"
                f.ShowDialog()
                If f.Respuesta = True Then
                    IDR = gvPrincipal.GetFocusedRowCellValue("idreposicion")
                    ' Re-queries the same date range restricted to state 09 and looks for this
                    ' transfer. If it is outside the range or has left state 09 since the list was
                    ' loaded, it is not found and the save is refused.
                    TB = Reposiciones_BL.transferenciaPorTienda(Me.deFechaInicio.EditValue, Me.deFechaFin.EditValue, ConfigurationManager.AppSettings("idsucursal"), "a.codigo_estado='09'")
                    For Each ROW As DataRow In TB.Rows
                        If ROW("idreposicion") = IDR Then
                            flag = True
                            Exit For
                        End If
                    Next
                    If flag = False Then

                        AlertControl1.Show(Me, "Denegado", "Las fechas no coinciden o la transferencia ya fue atendida", "", My.Resources.problema)
                        actualizar()
                        Exit Sub
                    End If
                    BE.Fecha = Now
                    BE.IdAlmacen = gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")
                    Dim idTipoTransferencia = gvPrincipal.GetFocusedRowCellValue("idtipo")
                    ' Type 5 maps to movement record 39 and type 6 to record 40. Grabar_Parte
                    ' copies that record's IdMovimiento into the header.
                    If idTipoTransferencia = 5 Then
                        BEMovimiento = Almacen_Movimiento_BL.Obtener(39)
                    ElseIf idTipoTransferencia = 6 Then
                        BEMovimiento = Almacen_Movimiento_BL.Obtener(40)
                    End If

                    ' Grabar_Parte must run after BEMovimiento is chosen, because it reads its
                    ' IdMovimiento. It must also run before Kardex_BL.Nuevo, which saves BE with
                    ' the details built from TBTemp.
                    Grabar_Parte()
                    Dim i As Integer = Kardex_BL.Nuevo(BE, Nothing, Nothing, Nothing, Nothing)
                    ' A zero result counts as failure and TBTemp is kept, so the same lines can be
                    ' sent again. On success TBTemp is emptied, so a repeat click builds a
                    ' document with no lines.
                    If i = 0 Then
                        AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
                    Else
                        TBTemp = New DataTable
                    End If


                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Grabar_Parte()

        ' Each new dispatch goes out with IdKardex 0, document code 008 and state 10, and its
        ' numbering and partner fields are zeroed.
        BE.IdKardex = 0
        BE.idreposicion = gvPrincipal.GetFocusedRowCellValue("idreposicion")
        BE.IdAlmacen = gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")
        BE.Numero_Documento = 0
        BE.Numero_Serie = 0
        BE.IdAuditoria = 0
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
        BE.Idsucursal_referencia = 0
        BE.Codigo_Transportista = 0
        ' Keeps a print mode already set on the reused BE and falls back to Detallado only while
        ' the mode is still unset.
        BE.Modo_impresion = IIf(BE.Modo_impresion = Nothing, Definiciones.eModoImpresion.Detallado, BE.Modo_impresion)
        BE.Idpersona_referencia = 0
        BE.Fecha_traslado = Now
        BE.Codigo_Estado = "10"

        BE.Codigo_Documento_Factura = ""
        BE.Numero_Documento_Factura = ""
        Dim item As Int32 = 0
        Dim d As Kardex_BE.DetalleBE
        Dim listaDetalles As New List(Of Kardex_BE.DetalleBE)
        ' Builds one detail per TBTemp row, numbered from 1 in row order, with the row's
        ' por_despachar value as its quantity.
        For Each ROW As DataRow In TBTemp.Rows
            d = New Kardex_BE.DetalleBE
            item += 1
            Dim dif As Decimal = 0
            dif = ROW("por_despachar")
            d.Secuencia = item
            d.Codigo_Producto = ROW("codigo_producto")
            d.Codigo_producto_conversion = ""
            ' Formats the quantity to four decimals before assigning it, so 2.34567 becomes
            ' 2.3457.
            d.Cantidad = Format(dif, "n4")
            Dim precio As Decimal = 0
            d.Precio_Unitario = precio
            d.Valor_manual = "N"
            Dim st As String = "01"
            ' st is fixed at 01 and both branches write zero, so movement costs are always zero.
            Select Case st
                Case "01"
                    d.Costo_Movimiento = 0
                    d.Costo_MovimientoD = 0
                Case "02"
                    d.Costo_Movimiento = 0
                    d.Costo_MovimientoD = 0
            End Select

            d.Codigo_UniMed = Trim(ROW("codigo_unimed"))
            d.Precio_venta = 0
            d.Idmaquinaria = 0
            d.IdOrden = 0
            d.Glosa_detalle = ""
            d.Partida = ""
            d.Cantidad_Atendida_Orden_Compra = 0
            d.IdRequerimiento = 0
            d.Cantidad_Atendida_Requerimiento = 0

            listaDetalles.Add(d)
        Next
        ' Replaces any details left on the shared BE by an earlier save.
        BE.Detalles = listaDetalles

    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temp file. The export goes to a separate file whose
        ' path adds _datos.xls to that name.
        Dim xls = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(xls)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program Windows associates with .xls files.
        Process.Start(xls)
    End Sub

    Public Sub auditoria()
        ' Opens the audit view only when the focused row has an audit id, and otherwise shows an
        ' alert.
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
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Controls stay locked and progress stays visible until actualizar_fin undoes both on the
        ' UI thread.
        bloqueaBotones(False)

        ' RunWorkerAsync throws if hiloDatos is still running, which is why the controls are
        ' locked first.
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each c In GroupControl1.Controls
            If TypeOf c Is DevExpress.XtraEditors.LookUpEdit Or TypeOf c Is DevExpress.XtraEditors.SimpleButton Or TypeOf c Is DevExpress.XtraEditors.DateEdit Or TypeOf c Is DevExpress.XtraEditors.SpinEdit Or TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                c.enabled = sw
            End If
            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If
        Next
        For Each c In BarManager1.Items
            If TypeOf c Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons carrying a tag keep their own enabled state through a refresh.
                If c.tag = "" Then
                    c.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it only fills TB or msg_error, and actualizar_fin
            ' binds the grid later. The filter keeps only transfers that have an origin warehouse.
            TB = Reposiciones_BL.SeguimientoTransferenciaEntreTienda(Me.deFechaInicio.EditValue, Me.deFechaFin.EditValue, ConfigurationManager.AppSettings("idsucursal"), "isnull(a.idalmacen_origen,0)>0")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' On error the grid keeps its previous data source.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    'ACTUALZAIOAN DE UI DESDE EL HILO PRINCIPAL
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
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
    Private Sub gvPrincipal_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvPrincipal.FocusedRowChanged
        ' Discards lines accepted for the previously focused transfer, so they cannot be
        ' dispatched against the new one.
        TBTemp = New DataTable
        detalle()
    End Sub
    Public Sub detalle()
        ' A request made while a detail load is running is dropped, not queued, so the detail grid
        ' may still show an earlier row's lines.
        If BackgroundWorker1.IsBusy = True Then
        Else
            BackgroundWorker1.RunWorkerAsync()
            ' The main grid stays disabled until detalle_fin, which limits row changes during the
            ' load.
            gcPrincipal.Enabled = False
        End If
    End Sub
    Public Sub detalle_inicio()
        Try
            ' Reads the focused row when the worker runs, not when detalle was called.
            TBDet = Reposiciones_BL.Listar_Todos_Detalle(gvPrincipal.GetFocusedRowCellValue("idreposicion"))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub detalle_fin()
        ' Leaves the progress bar and the locked controls alone while the main list refresh is
        ' still running, because actualizar_fin will release them.
        If Not hiloDatos.IsBusy Then
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            bloqueaBotones(True)
        End If
        gcPrincipal.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If

    End Sub

    ''' <summary>
    ''' BackgroundWorker1 serves the detail grid and hiloDatos the main list. Each DoWork only loads
    ''' data, and the matching completed handler updates the UI.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()
    End Sub
End Class
