' Lists the separation lines with a positive cantidad for a chosen responsible and warehouse, and
' turns the checked ones into stock documents. Loading runs on BackgroundWorker1: hilo_inicio
' fetches and prepares the rows into TBCargado, and hilo_fin binds them as TBDet on the UI thread.
' Grid edits validate quantities and set the ok flag. The document actions read the rows where ok
' is True to build Kardex_BE headers with details: exits "005" or "008" with a paired entry built
' by movimientoInverso, returns through Separaciones_BL, and entries "007". generaSalida must fill
' the shared BE and tipoCambio before movimientoInverso reads them.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Public Class LiquidiacionSeparaciones
    ''' <summary>
    ''' Table bound to GridControl1 after each load. The document actions filter it with ok='True'.
    ''' The CellValueChanged handlers write back into it and call AcceptChanges, so the Original row
    ''' version holds the last accepted atender_ahora.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Filled on the worker thread by hilo_inicio and copied into TBDet only in hilo_fin, so the
    ''' bound table is swapped on the UI thread.
    ''' </summary>
    Dim TBCargado As DataTable
    Dim BL As New Separaciones_BL
    ''' <summary>
    ''' Set by hilo_inicio when loading fails. hilo_fin shows it and resets it to an empty string,
    ''' so the next load starts without an error.
    ''' </summary>
    Dim mensaje_error As String
    ''' <summary>
    ''' Rebuilt by movimientoInverso on each exit and passed with BE to Kardex_BL.Nuevo as the entry
    ''' document in the destination warehouse.
    ''' </summary>
    Dim BEMovInverso As New Kardex_BE
    ''' <summary>
    ''' Shared exit header for generaSalida. It is not recreated between calls, so each exit
    ''' overwrites its fields. movimientoInverso reads Idkardex_destino and Tipo_Cambio_Almacen from
    ''' it. generaDevolucion declares its own local BE instead.
    ''' </summary>
    Dim BE As New Kardex_BE
    ''' <summary>
    ''' OT of the focused row, checked by both exit buttons when chkSalidaOP is on. A DBNull cell
    ''' counts as 0 and blocks the exit.
    ''' </summary>
    Dim ot As Integer
    ''' <summary>
    ''' Selling rate for "02" at Now. generaSalida stores it here so that movimientoInverso copies
    ''' the same rate to the entry header.
    ''' </summary>
    Private tipoCambio As Decimal
#Region "EVENTOS DE FORMULARIO"
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    ''' <summary>
    ''' Shows BarEditItem1 as the busy indicator and starts the background load; hilo_fin hides it
    ''' again. valida returns True in every case. If the worker is still busy, RunWorkerAsync throws
    ''' InvalidOperationException and the empty Catch drops it, so the load already running is the
    ''' one that completes.
    ''' </summary>
    Public Sub actualizar()
        Try
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            If valida() Then
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub hilo_inicio()
        Try
            ' The local TBDet shadows the field, so nothing bound to the grid is touched from this
            ' thread. The result reaches the field only through TBCargado.
            Dim TBDet As DataTable = BL.traerDetalleSeparacionesPorResponsable(cboResponsables.Codigo, cbAlmacen.EditValue)
            ' Adds the editing columns the grid uses. ok is the selection flag the actions filter
            ' on, atender_ahora is the quantity to serve now, and codigo_produccion is the OT
            ' chosen per separation.
            TBDet.Columns.Add("ok", GetType(Boolean))
            TBDet.Columns.Add("atender_ahora", GetType(Decimal))
            TBDet.Columns.Add("codigo_produccion", GetType(Integer))
            ' Calling AcceptChanges after the zero fill makes 0 the Original version of
            ' atender_ahora. GridView1_CellValueChanged reads that version as the previously
            ' accepted value.
            TBDet.AcceptChanges()
            For Each row As DataRow In TBDet.Rows
                row("ok") = False
                row("atender_ahora") = 0.0
            Next
            TBDet.AcceptChanges()
            ' Rows with nothing left (cantidad zero or negative) are dropped. Select returns a
            ' separate array, so removing rows while looping over it does not disturb the loop.
            Dim filter As String = "cantidad<=0"
            Dim foundRows() As DataRow = TBDet.Select(filter)
            For i = 0 To foundRows.Length - 1
                Dim row As DataRow = foundRows(i)
                TBDet.Rows.Remove(row)
            Next
            TBDet.AcceptChanges()
            TBCargado = TBDet
        Catch ex As Exception
            ' On failure only the message is kept. TBCargado keeps its previous value, and
            ' hilo_fin takes the error branch instead of binding.
            mensaje_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs through RunWorkerCompleted on the UI thread. On error it clears the grid; otherwise it
    ''' binds TBCargado as the new TBDet. In both cases the columns are best-fitted and colOP is
    ''' then reset to a width of 100.
    ''' </summary>
    Sub hilo_fin()
        If mensaje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", mensaje_error, My.Resources.problema)
            mensaje_error = ""
            Me.GridControl1.DataSource = Nothing
            GridView1.BestFitColumns()
            colOP.Width = 100
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            TBDet = TBCargado
            Me.GridControl1.DataSource = TBDet
            GridView1.BestFitColumns()
            colOP.Width = 100
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub
    Private Sub LiquidiacionConsignaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' Fills the warehouse lookup and selects its first item, and matches colOP visibility to
    ''' chkSalidaOP as chkSalidaOP_CheckedChanged does. It then loads the OP list into cboOP, the
    ''' source of codigo_produccion values.
    ''' </summary>
    Public Sub inicio()
        cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
        cbAlmacen.ItemIndex = 0
        If chkSalidaOP.EditValue = True Then
            colOP.Visible = True
        Else
            colOP.Visible = False
        End If
        Dim OPBL As New Produccion_BL
        cboOP.DataSource = OPBL.traerListaOP
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Function valida() As Boolean
        Dim flag As Boolean = True
        Return flag
    End Function
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnDevolucion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        generaDevolucion()
    End Sub
    ''' <summary>
    ''' After confirmation, builds an entry document "007" per warehouse from the checked rows,
    ''' using por_devolver as the quantity. Each document is saved with Kardex_BL.Nuevo followed by
    ''' Kardex_BL.movimientoKardex, and the grid then reloads. A zero por_devolver on any row leaves
    ''' the method at once.
    ''' </summary>
    Sub generaDevolucion()
        Dim BE As New Kardex_BE
        Dim mensaje As New Mensaje_Confirmacion
        mensaje.Titulo = "INGRESO ALMACEN"
        mensaje.Mensaje = "¿Esta seguro de hacer el ingreso al almacén de los items seleccionados?"
        mensaje.ShowDialog()
        If mensaje.Respuesta = True Then
            Dim detBE As New Kardex_BE.DetalleBE
            Dim detBEList As New List(Of Kardex_BE.DetalleBE)
            Dim idalmacen As Integer = 0
            ' The outer loop visits each checked row and the inner loop the checked rows of that
            ' row's warehouse. The idalmacen tracker builds the header and details only on the
            ' first visit to a warehouse. With two checked rows in warehouse 3, the first pass
            ' saves one document with both lines. The second pass finds idalmacen already 3, BE is
            ' Nothing from the reset below, and the IsNothing guards skip a second save.
            For Each row As DataRow In TBDet.Select("ok='" & True & "'")
                For Each row1 As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & row("idalmacen"))
                    If idalmacen = row1("idalmacen") Then
                    Else
                        idalmacen = row1("idalmacen")
                        BE.IdAlmacen = row1("idalmacen")
                        BE.Codigo_Documento = "007"
                        BE.Fecha = Now
                        BE.Tipo_Persona = 1
                        BE.IdPersona = Me.cboResponsables.Codigo
                        BE.Flag_consignacion = "S"
                        BE.Nombre = Me.cboResponsables.Descripcion
                        BE.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_consignacion", "S", "E")
                        BE.Codigo_Moneda = row1("codigo_moneda")
                        BE.Tipo_Cambio_Almacen = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                        Dim sec As Integer = 0
                        detBE = New Kardex_BE.DetalleBE
                        detBEList = New List(Of Kardex_BE.DetalleBE)
                        For Each row2 As DataRow In TBDet.Select("ok='" & True & "' and idalmacen=" & row("idalmacen"))
                            detBE = New Kardex_BE.DetalleBE
                            sec += 1
                            Dim porDevolver As New Decimal
                            porDevolver = Nothing
                            detBE.Idkardex = row2("idkardex")
                            If row2("por_devolver") = 0 Then
                                AlertControl1.Show(Me, "Denegado", "Debe ingresar la cantidad Por Devolver para el código." & row2("codigo_producto"), "", My.Resources.problema)
                                Exit Sub
                            Else
                                porDevolver = row2("por_devolver")
                            End If
                            detBE.Secuencia = sec
                            detBE.Codigo_Producto = row2("codigo_producto")
                            ' Format with n4 rounds to four decimals before the text is converted
                            ' back into the property, so 2.34567 is stored as 2.3457.
                            detBE.Cantidad = Format(porDevolver, "n4")
                            detBE.Precio_Unitario = Format(row2("precio_unitario"), "n")
                            ' The cost uses the row's full cantidad, not por_devolver: a price of
                            ' 10.50 and cantidad 3 give 31.5 however much is returned.
                            detBE.Costo_Movimiento = Format(row2("precio_unitario"), "n") * Format(row2("cantidad"), "n4")
                            detBE.Codigo_UniMed = Trim(row2("codigo_unimed"))
                            detBE.Partida = ""
                            detBE.Cantidad_Atendida_Orden_Compra = 0
                            detBE.Idkardex_referencia = 0
                            detBEList.Add(detBE)
                        Next
                    End If
                Next
                Dim idmovimiento As Integer = 0
                If Not IsNothing(BE) Then
                    BE.Detalles = detBEList
                End If
                If Not IsNothing(BE) Then
                    idmovimiento = Kardex_BL.Nuevo(BE, Nothing, Nothing, Nothing, Nothing)
                    Kardex_BL.movimientoKardex(BE, idmovimiento, 0)
                End If
                If idmovimiento > 0 Then
                    AlertControl1.Show(Me, "Éxito", "Se realizaron los ingreso en el almacén.", "", My.Resources.accept)
                End If

                ' Setting BE and the lists to Nothing is what the IsNothing guards above test on
                ' later outer passes.
                BE = New Kardex_BE
                BE = Nothing
                detBEList = New List(Of Kardex_BE.DetalleBE)
                detBEList = Nothing
                detBE = New Kardex_BE.DetalleBE
                detBE = Nothing
            Next
            actualizar()
        End If
    End Sub
    Private Sub btnDocumento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerSeparacion.ItemClick
        editar()
    End Sub
    Private Sub btnAgregar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()
    End Sub
    ''' <summary>
    ''' Opens ConsignacionEdit for the focused row's idkardex with document "008", as a child of the
    ''' same MDI parent. A row whose idkardex is not above zero opens nothing.
    ''' </summary>
    Sub editar()
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim frm As New ConsignacionEdit
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("idkardex")
            frm.Codigo_documento = "008"
            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Opens ProductosVarios modally for production products and reopens it as long as the dialog
    ''' leaves AgregarVarios True. The dialog's Tag result is not acted on.
    ''' </summary>
    Sub producto()
        Dim frm As New ProductosVarios
        frm.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Producto_Produccion
        frm.AgregarVarios = True
        frm.ShowDialog()
        If frm.Tag = 1 Then

        End If
        If frm.AgregarVarios = True Then
            producto()
        End If
    End Sub
    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
    ''' <summary>
    ''' For atender_ahora, the local por_atender holds the cantidad column and Anterior is the last
    ''' accepted atender_ahora. Example: cantidad 10, cantidad_atendida 4, por_atender 6, Anterior 0
    ''' and a new value of 3 give 4+3 ≤ 10, so por_atender becomes 6+0-3 = 3 and ok turns True.
    ''' Editing it to 7 next gives 4+7 &gt; 10, so it is denied: por_atender returns to 3+3 = 6 and
    ''' atender_ahora to 0.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Select Case e.Column.FieldName
            Case "atender_ahora"
                Dim por_atender As Decimal = GridView1.GetFocusedRowCellValue("cantidad")
                Dim cantidad_atendida As Decimal = GridView1.GetFocusedRowCellValue("cantidad_atendida")
                Dim Cantidad_Por_Atender As Decimal = GridView1.GetFocusedRowCellValue("por_atender")
                Dim Ahora As Decimal = GridView1.GetFocusedRowCellValue("atender_ahora")
                Dim Anterior As Decimal = GridView1.GetFocusedDataRow().Item("atender_ahora", DataRowVersion.Original)
                If (cantidad_atendida + Ahora) > por_atender Then
                    AlertControl1.Show(Me, "Denegado", "La cantidad por atender supero la cantidad de separación.", "", My.Resources.problema)
                    ' The filter applies the change to every row sharing idseparacion and
                    ' codigo_producto, which keeps duplicate lines of one product in a separation
                    ' equal.
                    Dim filter As String = "idseparacion='" & GridView1.GetFocusedRowCellValue("idseparacion") & "' and codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'"
                    Dim foundRows() As DataRow = TBDet.Select(filter)
                    For i = 0 To foundRows.Length - 1
                        Dim row As DataRow = foundRows(i)
                        row("por_atender") = Cantidad_Por_Atender + Anterior
                        row("atender_ahora") = 0.0
                        row("ok") = False
                    Next
                Else
                    Cantidad_Por_Atender = Cantidad_Por_Atender + Anterior - Ahora
                    Dim filter As String = "idseparacion='" & GridView1.GetFocusedRowCellValue("idseparacion") & "' and codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'"
                    Dim foundRows() As DataRow = TBDet.Select(filter)
                    For i = 0 To foundRows.Length - 1
                        Dim row As DataRow = foundRows(i)
                        row("por_atender") = Cantidad_Por_Atender
                        row("atender_ahora") = e.Value
                        row("ok") = True
                    Next
                    ' AcceptChanges makes the new atender_ahora the Original version, which
                    ' becomes Anterior on the next edit of this column.
                    TBDet.AcceptChanges()
                    Me.GridView1.RefreshData()
                End If
            Case "por_devolver"
                ' A return cannot exceed cantidad. On denial the cell is reset to 0 and the row is
                ' unchecked, so it drops out of the ok='True' filters.
                If e.Value > GridView1.GetFocusedRowCellValue("cantidad") Then
                    AlertControl1.Show(Me, "Error", "La devolución no puede ser mayor a lo consignado.", "", My.Resources.problema)
                    GridView1.SetFocusedRowCellValue("por_devolver", 0)
                    GridView1.SetFocusedRowCellValue("ok", False)
                Else
                    GridView1.SetFocusedRowCellValue("ok", True)
                End If
            Case "por_facturar"
                ' The amount to invoice is capped by what is not being returned: cantidad 10 with
                ' por_devolver 4 allows at most 6.
                If e.Value > GridView1.GetFocusedRowCellValue("cantidad") - GridView1.GetFocusedRowCellValue("por_devolver") Then
                    AlertControl1.Show(Me, "Error", "La devolución no puede ser mayor a lo consignado.", "", My.Resources.problema)
                    GridView1.SetFocusedRowCellValue("por_facturar", 0)
                    GridView1.SetFocusedRowCellValue("ok", False)
                Else
                    GridView1.SetFocusedRowCellValue("ok", True)
                End If
            Case "codigo_produccion"
                ' The chosen OT is copied to every row of the same separation, so generaSalida
                ' reads one codigo_produccion per separation.
                For Each row As DataRow In TBDet.Select("idseparacion=" & GridView1.GetFocusedRowCellValue("idseparacion") & "")
                    row("codigo_produccion") = e.Value
                Next
                TBDet.AcceptChanges()
        End Select
        ' Runs for every column, so each edit, whether accepted or denied, is committed as the
        ' Original version.
        TBDet.AcceptChanges()
    End Sub
    ''' <summary>
    ''' CellValueChanging fires while the checkbox is still in its editor. SetFocusedValue posts the
    ''' new ok value right away, so the ok='True' filters see it without the user leaving the cell.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        Select Case e.Column.FieldName
            Case "ok"
                GridView1.SetFocusedValue(e.Value)
                TBDet.AcceptChanges()
        End Select
    End Sub
    Private Sub btnFactura_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiaRemision.ItemClick
        If chkSalidaOP.EditValue = True Then
            ot = IIf(IsDBNull(GridView1.GetFocusedRowCellValue("codigo_produccion")), 0, GridView1.GetFocusedRowCellValue("codigo_produccion"))
            If ot = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un N° de OT.", "", My.Resources.problema)
                Exit Sub
            End If
        End If
        ' "005" here and "008" in btnBoleta_ItemClick choose the document type. generaSalida also
        ' uses this code for the number prefix and the viewer.
        generaSalida("005")
    End Sub
    Private Sub btnBoleta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParteSalida.ItemClick
        If chkSalidaOP.EditValue = True Then
            ot = IIf(IsDBNull(GridView1.GetFocusedRowCellValue("codigo_produccion")), 0, GridView1.GetFocusedRowCellValue("codigo_produccion"))
            If ot = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un N° de OT.", "", My.Resources.problema)
                Exit Sub
            End If
        End If
        generaSalida("008")
    End Sub
    ''' <summary>
    ''' Checks that a row is selected and collects header data through CabeceraGuias. It then fills
    ''' the shared BE with the checked rows as details and builds the paired entry with
    ''' movimientoInverso. Both are saved with Kardex_BL.Nuevo, and the separation is then recorded
    ''' through BL.actualizaMovimiento. If that last step returns False, the new kardex is annulled
    ''' and deleted.
    ''' </summary>
    Sub generaSalida(ByVal tipo As String)
        Dim kardexCabBE As New TelviZo.BusinessEntities.Kardex_BE
        Dim produccionBE As New Produccion_BE
        Dim produccionBL As New Produccion_BL
        If chkSalidaOP.EditValue = True Then
            ' With chkSalidaOP on, the OP of the focused row supplies the person passed as
            ' Codigo_auxiliar to CabeceraGuias. Otherwise produccionBE stays a new entity.
            produccionBE = produccionBL.traerOPPorID(GridView1.GetFocusedRowCellValue("codigo_produccion"))
        Else
        End If
        Dim flag As Boolean = True
        ' flag becomes False as soon as any row has ok True, so it stays True only for an empty
        ' selection.
        For Each row As DataRow In TBDet.Select("ok='" & True & "'")
            flag = False
        Next
        If flag Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar por lo menos un código.", "", My.Resources.problema)
        Else
            Dim frmParte As ParteEdit
            Dim idkardex As Integer
            Try
                Dim frm As New CabeceraGuias
                frm.Tipo_persona = "2"
                frm.Codigo_documento = tipo
                frm.Idalmacen = cbAlmacen.EditValue
                frm.Codigo_auxiliar = produccionBE.IDPERSONA
                frm.ShowDialog()
                ' A Tag of "1" means the header dialog was accepted. Any other value leaves BE
                ' untouched and skips the reload.
                If frm.Tag = "1" Then
                    BE.Codigo_Estado = "01"
                    BE.Fecha = CDate(frm.Fecha_emision)
                    BE.Numero_Serie = frm.Numero_serie
                    BE.Numero_Documento = frm.Numero_documemto
                    BE.IdAlmacen = frm.Idalmacen
                    BE.IdMovimiento = frm.Idmovimiento
                    BE.Codigo_Transportista = frm.Idtransportista
                    BE.Tipo_Persona = 2
                    BE.IdPersona = frm.Idpersona
                    BE.Direccion_entrega = frm.Direccion_entrega
                    BE.Nombre = frm.Nombre
                    BE.Codigo_Documento_Factura = Nothing
                    BE.Numero_Documento_Factura = Nothing
                    BE.Idalmacen_destino = frm.Idalmacen_destino
                    BE.Codigo_Moneda = "01"
                    ' The rate is also kept in tipoCambio so movimientoInverso uses the same
                    ' figure. A rate of 0 stops here, before any detail or document is built.
                    tipoCambio = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                    BE.Tipo_Cambio_Almacen = tipoCambio
                    BE.Fecha_traslado = BE.Fecha
                    If BE.Tipo_Cambio_Almacen = 0 Then
                        AlertControl1.Show(Me, "Denegado", "No se encontro el Tipo de Cambio, favor de coordinar con el área Contable.", "", My.Resources.problema)
                        Exit Sub
                    End If
                    BE.Flag_separacion = "S"
                    Select Case tipo
                        Case "005"
                            BE.Codigo_Documento = "005"
                        Case "008"
                            BE.Codigo_Documento = "008"
                    End Select
                    Dim atender_ahora As New Decimal
                    Dim detBE As New Kardex_BE.DetalleBE
                    Dim detBEList As New List(Of Kardex_BE.DetalleBE)
                    Dim sec As Integer = 0
                    For Each row As DataRow In TBDet.Select("ok='" & True & "'")
                        detBE = New Kardex_BE.DetalleBE
                        sec += 1
                        atender_ahora = row("atender_ahora")
                        detBE.Secuencia = sec
                        detBE.Precio_Unitario = 0
                        detBE.Costo_Movimiento = 0
                        detBE.Codigo_Producto = row("codigo_producto")
                        detBE.Cantidad = Format(atender_ahora, "n5")
                        detBE.Codigo_UniMed = Trim(row("codigo_unimed"))
                        detBE.Valor_manual = "N"
                        detBE.IdOrden = 0
                        detBE.Idsolicitud = 0
                        detBE.Partida = ""
                        detBE.Idseparacion = row("idseparacion")
                        ' Codigo_produccion and Glosa belong to the header but are set per row, so
                        ' the last checked row decides them. With chkSalidaOP on, any row without
                        ' an OT stops the method before anything is saved.
                        BE.Codigo_produccion = IIf(IsDBNull(row("codigo_produccion")), 0, row("codigo_produccion"))
                        If chkSalidaOP.EditValue = True AndAlso BE.Codigo_produccion = 0 Then
                            AlertControl1.Show(Me, "Denegado", "Debe seleccionar correctamente el N° de OT.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        BE.Glosa = "CONSUMO DE PRODUCCIÓN OT. " & BE.Codigo_produccion & " - " & frm.Glosa
                        detBEList.Add(detBE)
                    Next
                    BE.Detalles = detBEList
                    ' Must run after BE and tipoCambio are filled and before Nuevo, which receives
                    ' BEMovInverso as its second document.
                    movimientoInverso(frm.Idalmacen_destino, frm.Idmovimiento_inverso)
                    idkardex = Kardex_BL.Nuevo(BE, BEMovInverso, Nothing, Nothing, Nothing)
                    If idkardex <> 0 Then
                        ' The header is read back to get IdAuditoria for a possible annulment,
                        ' plus the series and number for the message.
                        kardexCabBE = Kardex_BL.Obtener_Cabecera(idkardex)
                        If BL.actualizaMovimiento(idkardex, BE) Then
                            AlertControl1.Show(Me, "Exito", "Se realizo la salida del almacén.", "", My.Resources.accept)
                            AlertControl1.Show(Me, "Exito", "Se actualizo la Serepación.", "", My.Resources.accept)
                        Else
                            Kardex_BL.Anula(idkardex, kardexCabBE.IdAuditoria, tipo, 0, 0)
                            Kardex_BL.EliminaDocumento(idkardex)
                            AlertControl1.Show(Me, "Denegado", "Se presentaron problema en la atencion de separaciónes, volver a intentarlo.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        Dim numdoc As String
                        ' For series 1 and number 123 the text reads "GR 001-000123" for a guide.
                        ' An exit part shows only the number, as "PS 000123".
                        If tipo = "005" Then
                            numdoc = "GR " & Format(kardexCabBE.Numero_Serie, "000") & "-" & Format(kardexCabBE.Numero_Documento, "000000")
                        Else
                            numdoc = "PS " & Format(kardexCabBE.Numero_Documento, "000000")
                        End If

                        Dim msgConf As New Mensaje_Confirmacion()
                        msgConf.Titulo = "Documento de Ingreso"
                        msgConf.Mensaje = "¿Desea ver el documento " & numdoc & "?"
                        msgConf.ShowDialog()

                        If msgConf.Respuesta Then
                            frmParte = New ParteEdit()
                            frmParte.IdRegistro = idkardex
                            frmParte.Codigo_Documento = tipo
                            frmParte.Tag = "GUIA-REMISION-" & idkardex
                            frmParte.MdiParent = Me.MdiParent
                            frmParte.Show()

                        End If

                    End If

                    actualizar()
                End If

            Catch ex As Exception
                ' If the exception came after the document was created, the document is annulled
                ' and deleted so the exit is not left standing alone.
                If idkardex <> 0 Then
                    Kardex_BL.Anula(idkardex, kardexCabBE.IdAuditoria, tipo, 0, 0)
                    Kardex_BL.EliminaDocumento(idkardex)
                End If
                AlertControl1.Show(Me, "Denegado", "Se presentaron problema en la atencion de separaciónes, volver a intentarlo.", ex.Message, My.Resources.problema)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Copies each checked row into a detail table with the schema returned by
    ''' Documento_Transaccion_BL.Listar_Todos_Detalles(0), plus an idkardex column. It then opens
    ''' Tran_Documento_Venta_Edit with that table, the responsible as customer and the collected
    ''' guide numbers as remarks. A zero por_facturar on any row stops before the form opens.
    ''' </summary>
    Sub facturacion(ByVal codigo_documento As String)
        Dim Codigo_Moneda As String = ""
        Dim tmpFacturaDET As New DataTable
        tmpFacturaDET = Documento_Transaccion_BL.Listar_Todos_Detalles(0)
        tmpFacturaDET.Columns.Add("idkardex", GetType(Integer))
        Dim ref As String = ""
        Dim idkardex As Integer
        For Each detRow As DataRow In TBDet.Select("ok='" & True & "'")
            Dim factDetRow As DataRow = tmpFacturaDET.NewRow
            Codigo_Moneda = detRow("codigo_moneda")
            factDetRow("idkardex") = detRow("idkardex")
            factDetRow("codigo") = detRow("codigo_producto")
            factDetRow("codigo_producto") = detRow("codigo_producto")
            factDetRow("descripcion") = detRow("producto")
            factDetRow("cuenta") = ""
            factDetRow("partida") = ""
            factDetRow("codigo_concepto") = 0

            factDetRow("glosa") = ""
            If detRow("por_facturar") = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar la cantidad Por Facturar para el código " & detRow("codigo_producto"), "", My.Resources.problema)
                Exit Sub
            Else
                factDetRow("cantidad") = detRow("por_facturar")
            End If
            factDetRow("precio_unitario") = detRow("precio_unitario")
            factDetRow("codigo_unimed") = detRow("codigo_unimed")
            ' DBNull discounts and amounts become 0 and a missing flag_inafecto becomes "N", so
            ' these columns hold no nulls in the new rows.
            factDetRow("porc_descuento") = IIf(IsDBNull(detRow("porc_descuento")), 0, detRow("porc_descuento"))
            factDetRow("importe_subtotal") = IIf(IsDBNull(detRow("importe_subtotal")), 0, detRow("importe_subtotal"))
            factDetRow("importe_impuesto") = IIf(IsDBNull(detRow("importe_impuesto")), 0, detRow("importe_impuesto"))
            factDetRow("importe_total") = IIf(IsDBNull(detRow("importe_total")), 0, detRow("importe_total"))
            factDetRow("flag_inafecto") = IIf(IsDBNull(detRow("flag_inafecto")), "N", detRow("flag_inafecto"))
            ' A guide number is added only when idkardex differs from the previous row. Rows with
            ' idkardex 5, 5, 7 add the guide of 5 once and then that of 7; an idkardex that
            ' reappears later, not adjacent, is added again.
            If idkardex <> detRow("idkardex") Then
                ref = ref & detRow("guia_remision") & " "
            End If
            idkardex = detRow("idkardex")
            tmpFacturaDET.Rows.Add(factDetRow)
            tmpFacturaDET.AcceptChanges()
        Next
        Dim frmDoc As New Tran_Documento_Venta_Edit
        ' Codigo_Moneda holds the currency of the last checked row.
        frmDoc.Codigo_moneda = Codigo_Moneda
        frmDoc.Detalles = tmpFacturaDET
        frmDoc.Flag_consignacion = "S"
        frmDoc.Codigo_documento = codigo_documento
        frmDoc.Idcliente = Me.cboResponsables.Codigo
        frmDoc.MdiParent = Me.MdiParent
        frmDoc.txtObs.EditValue = ref
        frmDoc.Show()
    End Sub
    Private Sub btnDevolucion_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevolucion.ItemClick
        devolucion()
    End Sub
    ''' <summary>
    ''' After confirming a non-empty selection, sends the checked rows' atender_ahora amounts to
    ''' BL.devolucion, one detail each with its idseparacion. They go in a Kardex_BE whose only
    ''' field set is Detalles. A row with atender_ahora 0 stops the whole return, and the grid
    ''' reloads only when BL.devolucion returns True.
    ''' </summary>
    Sub devolucion()
        Try
            Dim flag As Boolean = True
            For Each row As DataRow In TBDet.Select("ok='" & True & "'")
                flag = False
            Next
            If flag Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar por lo menos un código.", "", My.Resources.problema)
            Else
                Dim mensaje As New Mensaje_Confirmacion
                mensaje.Titulo = "Devolución"
                mensaje.Mensaje = "¿Esta seguro de hacer la devolución seleccionada?"
                mensaje.ShowDialog()
                If mensaje.Respuesta = True Then
                    Dim kardexBE As New Kardex_BE
                    Dim atender_ahora As New Decimal
                    Dim detBE As New Kardex_BE.DetalleBE
                    Dim detBEList As New List(Of Kardex_BE.DetalleBE)
                    Dim sec As Integer = 0
                    For Each row As DataRow In TBDet.Select("ok='" & True & "'")
                        detBE = New Kardex_BE.DetalleBE
                        atender_ahora = row("atender_ahora")
                        If atender_ahora = 0 Then
                            AlertControl1.Show(Me, "Denegado", "No puede devolver el código " & row("codigo_producto") & " con cantidad 0.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        detBE.Precio_Unitario = 0
                        detBE.Costo_Movimiento = 0
                        detBE.Codigo_Producto = row("codigo_producto")
                        detBE.Cantidad = Format(atender_ahora, "n5")
                        detBE.Codigo_UniMed = Trim(row("codigo_unimed"))
                        detBE.Valor_manual = "S"
                        detBE.IdOrden = 0
                        detBE.Idsolicitud = 0
                        detBE.Partida = ""
                        detBE.Idseparacion = row("idseparacion")
                        detBEList.Add(detBE)
                    Next
                    kardexBE.Detalles = detBEList
                    If BL.devolucion(kardexBE) Then
                        AlertControl1.Show(Me, "Éxito", "Se realizo la devolución.", "", My.Resources.accept)
                        actualizar()
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region
    Private Sub chkSalidaOP_CheckedChanged(sender As Object, e As EventArgs) Handles chkSalidaOP.CheckedChanged
        If chkSalidaOP.EditValue = True Then
            colOP.Visible = True
        Else
            colOP.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Builds BEMovInverso, the entry document "007" into the destination warehouse that mirrors
    ''' the checked rows of the exit. It reads BE.Idkardex_destino, tipoCambio and TBDet, so
    ''' generaSalida must fill them first. Number, series and person are left at zero or empty.
    ''' </summary>
    Sub movimientoInverso(ByVal idalmacenDestino As Integer, ByVal idmovimientoInverso As Integer)
        Dim documentoBE As New Documento_BE
        BEMovInverso = New Kardex_BE
        BEMovInverso.IdKardex = BE.Idkardex_destino
        BEMovInverso.IdAlmacen = idalmacenDestino
        BEMovInverso.Numero_Documento = 0
        BEMovInverso.Numero_Serie = 0
        BEMovInverso.IdAuditoria = 0
        BEMovInverso.Codigo_Documento = "007"
        BEMovInverso.Fecha = Now
        BEMovInverso.Tipo_Cambio_Almacen = tipoCambio
        BEMovInverso.Tipo_Persona = 0
        BEMovInverso.IdPersona = 0
        BEMovInverso.Nombre = ""
        ' The glosa names the source warehouse through cbAlmacen.Text.
        BEMovInverso.Glosa = "INGRESO AUTOMATICO | ALM. : " & cbAlmacen.Text
        BEMovInverso.IdMovimiento = 20
        BEMovInverso.Direccion_entrega = ""
        BEMovInverso.Codigo_Moneda = "01"
        BEMovInverso.Codigo_Documento_Factura = ""
        BEMovInverso.Numero_Documento_Factura = ""
        BEMovInverso.Codigo_Transportista = 0
        BEMovInverso.Fecha_traslado = Now
        Dim sec As Integer = 0
        Dim detBE As Kardex_BE.DetalleBE
        Dim detBEList As New List(Of Kardex_BE.DetalleBE)
        Dim Cantidad_Atender As Decimal
        For Each row As DataRow In TBDet.Select("ok='" & True & "'")
            detBE = New Kardex_BE.DetalleBE
            sec = sec + 1
            Cantidad_Atender = 0
            Cantidad_Atender = row("atender_ahora")
            detBE.Secuencia = sec
            detBE.Codigo_Producto = row("codigo_producto")
            ' This rounds to five decimals, as generaSalida does. So 1.234567 gives 1.23457
            ' here and on the exit line.
            detBE.Cantidad = Format(Cantidad_Atender, "n5")
            detBE.Precio_Unitario = 0
            detBE.Valor_manual = "N"
            ' Codigo_Moneda is fixed to "01" a few lines above, so the "01" branch runs and both
            ' costs are 0. The "02" branch converts costo_movimiento with BE.Tipo_Cambio_Almacen.
            Select Case BEMovInverso.Codigo_Moneda
                Case "01"
                    detBE.Costo_Movimiento = 0
                    detBE.Costo_MovimientoD = 0
                Case "02"
                    detBE.Costo_Movimiento = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "") * Convert.ToDouble(BE.Tipo_Cambio_Almacen)
                    detBE.Costo_MovimientoD = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "")
            End Select
            detBE.Codigo_UniMed = Trim(row("codigo_unimed"))
            detBE.Precio_venta = 0
            detBE.Idmaquinaria = 0
            detBE.IdOrden = 0
            detBE.Partida = ""
            detBE.Cantidad_Atendida_Orden_Compra = 0
            detBE.IdRequerimiento = 0
            detBE.Cantidad_Atendida_Requerimiento = 0
            detBEList.Add(detBE)
        Next
        BEMovInverso.Detalles = detBEList
    End Sub
End Class
