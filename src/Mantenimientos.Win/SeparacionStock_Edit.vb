''' <summary>
''' Creates or edits a stock separation: the detail grid is filled by hand from a product picker or
''' from a purchase order searched by number, and saved through the business layer. Load calls
''' CargarParametros, which reads the public properties, so the caller must set them before the form
''' is shown. Both the picker path (btnAgregar) and the order path (BackgroundWorker1, then fin)
''' rebuild every line into dtDetalletmp. Each line is checked against existing separations and
''' warehouse stock, and the result is copied back into dtDetalle, the grid's source. agregar
''' validates, calls Nuevo or Actualizar with BE and dtDetalle, then calls Padre.Buscar and closes
''' the form.
''' </summary>
Public Class SeparacionStock_Edit

    ''' <summary>
    ''' Inputs set by the caller before the form loads; several are Date or Integer despite the str
    ''' prefix.
    ''' </summary>
    Public Property strGlosa() As String
    Public Property strFechaEmision() As Date
    Public Property strCodigoEstado() As String
    Public Property strIdSeparacionTipo() As Integer
    Public Property strIdOrden() As Integer
    Public Property strNumeroOrden() As Integer
    ''' <summary>
    ''' When 1 and no order number is shown, the order search controls are locked.
    ''' </summary>
    Public Property strEditar() As Integer
    ''' <summary>
    ''' Copied into BE and stamped on every line loaded from an order search.
    ''' </summary>
    Public Property strIdAuditoria() As Integer

    Dim dtTipo As DataTable
    ''' <summary>
    ''' Grid source, replaced wholesale by a copy of dtDetalletmp after each add or order search.
    ''' </summary>
    Dim dtDetalle As DataTable
    ''' <summary>
    ''' Scratch table with dtDetalle's columns, rebuilt line by line during stock checks.
    ''' </summary>
    Dim dtDetalletmp As DataTable
    ''' <summary>
    ''' Written on the worker thread by inicio and read on the UI thread in RunWorkerCompleted.
    ''' </summary>
    Dim dtOrdenBusqueda As DataTable
    ''' <summary>
    ''' Captured from the text box on the UI thread before the worker starts, so the worker never
    ''' reads the control.
    ''' </summary>
    Dim strNumeroBusqueda As String = ""
    ''' <summary>
    ''' Shared between load and save: IDSEPARACION is set in CargarParametros, the remaining fields
    ''' in agregar.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.SeparacionStock_BE
    ''' <summary>
    ''' Its Buscar is called after every successful save, just before this form closes.
    ''' </summary>
    Public Property Padre() As SeparacionStock = New SeparacionStock
    Private _idseparacionstock As Integer

    Public Property IdSeparacionStock() As Integer
        Get
            Return _idseparacionstock
        End Get
        Set(value As Integer)
            _idseparacionstock = value
        End Set
    End Property

    ''' <summary>
    ''' Loads the type list and the detail lines for IdSeparacionStock, then sets control values and
    ''' enabled states from the caller's properties.
    ''' </summary>
    Public Sub CargarParametros()

        dtTipo = TelviZo.BusinessLogic.SeparacionStock_BL.Listar_Tipos("")
        cboTipo.Properties.DataSource = dtTipo

        BE.IDSEPARACION = IdSeparacionStock
        BE.IDAUDITORIA = strIdAuditoria
        ' For a new record IdSeparacionStock is 0, so the filter asks for idseparacion '0'.
        dtDetalle = TelviZo.BusinessLogic.SeparacionStock_BL.Buscar_Detalle("and b.idseparacion='" & BE.IDSEPARACION & "'")
        gcDetalle.DataSource = dtDetalle

        If IdSeparacionStock <> 0 Then
            cboTipo.EditValue = strIdSeparacionTipo
            deFechaInicio.EditValue = strFechaEmision
            ' Only code "01" counts as active; every other code leaves the box unchecked.
            If strCodigoEstado = "01" Then
                ckEstado.Checked = True
            Else
                ckEstado.Checked = False
            End If
            txtGlosa.Text = strGlosa
            txtGlosa.Focus()
        Else
            deFechaInicio.EditValue = Now
        End If

        ' Order numbers 0 and 1 are shown blank, e.g. 0 gives "", while 4512 gives "4512".
        txtNumeroOrden.Text = IIf(strNumeroOrden = 0 Or strNumeroOrden = 1, "", strNumeroOrden)

        ' A separation tied to an order cannot be added to, trimmed or saved from here.
        If txtNumeroOrden.Text <> "" Then
            btnAgregar.Enabled = False
            btnEliminar.Enabled = False
            btnGuardar.Enabled = False
        Else
            If strEditar = 1 Then
                txtNumeroOrden.Enabled = False
                btnBuscar.Enabled = False
            End If
        End If

        ' A new record is always active (the box is checked and locked) and takes the second entry
        ' of the type list.
        If IdSeparacionStock = 0 Then
            ckEstado.Enabled = False
            ckEstado.Checked = True
            cboTipo.ItemIndex = 1
        End If
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub SeparacionStock_Edit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CargarParametros()
    End Sub

    Private Sub btnAgregar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick

        Dim fr As New ProductosInvetarios
        fr.NoValidaStock = True
        fr.ShowDialog()

        ' A Tag of 1 marks a confirmed selection; the rows picked are in fr.Filas.
        If fr.Tag = 1 Then

            For Each row As DataRow In fr.Filas
                Dim NewRow As DataRow = dtDetalle.NewRow
                ' IDAUDITORIA 0 marks these as unchecked lines for the loop below; CANTIDADTMP
                ' keeps the requested quantity.
                NewRow("IDSEPARACION") = "0"
                NewRow("IDSECUENCIA") = "0"
                NewRow("CODIGO_PRODUCTO") = row!codigo_producto
                NewRow("PRODUCTO") = row!producto
                NewRow("CANTIDAD") = row!cantidad
                NewRow("OBSERVACION") = ""
                NewRow("CANTIDADTMP") = row!cantidad
                NewRow("IDAUDITORIA") = 0
                dtDetalle.Rows.Add(NewRow)
            Next
            dtDetalle.AcceptChanges()
        End If

        ' Copy followed by Clear yields an empty table with dtDetalle's columns.
        dtDetalletmp = dtDetalle.Copy
        dtDetalletmp.Clear()
        ' When a column of that name already exists, Add throws and the empty Catch ends the
        ' block; columns added before the failure stay.
        Try
            dtDetalletmp.Columns.Add("idorden", GetType(String))
            dtDetalletmp.Columns.Add("numero_orden", GetType(String))
            dtDetalletmp.Columns.Add("codigo_estado", GetType(String))
            dtDetalletmp.Columns.Add("idauditoria", GetType(String))
        Catch ex As System.Exception

        End Try

        Dim Res As Boolean
        Dim Stock As Integer
        If dtDetalle.Rows.Count > 0 Then

            ' Lines with idauditoria 0 are re-checked on every add; lines with a positive
            ' idauditoria are carried over unchecked.
            For Each row As DataRow In dtDetalle.Rows

                ' True when the product already appears in a separation for the chosen date.
                Res = TelviZo.BusinessLogic.SeparacionStock_BL.BuscarEnSeparacion(row!codigo_producto, deFechaInicio.EditValue)

                Dim NewRow As DataRow = dtDetalletmp.NewRow
                If row!idauditoria = 0 Then
                    NewRow("codigo_producto") = row!codigo_producto
                    NewRow("producto") = row!producto
                    NewRow("idorden") = ""
                    NewRow("numero_orden") = ""
                    NewRow("codigo_estado") = ""
                    NewRow("idauditoria") = 0
                    ' A hand-built list carries no order, so the order fields sent on save are
                    ' reset.
                    strIdOrden = 0
                    strNumeroOrden = 0

                    ' An already separated product gets quantity 0 but keeps its request in
                    ' cantidadtmp.
                    If Res = True Then
                        NewRow("cantidad") = 0
                        NewRow("cantidadtmp") = CInt(row!cantidad)
                        NewRow("observacion") = "Este Producto ya fue Separado"
                    Else
                        Stock = TelviZo.BusinessLogic.SeparacionStock_BL.BuscarEnAlmacen(row!codigo_producto)
                        If Stock = 0 Then
                            NewRow("cantidad") = 0
                            NewRow("cantidadtmp") = 0
                            NewRow("observacion") = "Stock no disponible, no se puede asignar " & CInt(row!cantidad)
                        ElseIf Stock < CInt(row!cantidadtmp) Then
                            NewRow("cantidad") = Stock
                            NewRow("cantidadtmp") = CInt(row!cantidadtmp)
                            NewRow("observacion") = "Stock menor que cantidad solicitada " & CInt(row!cantidad)
                        Else
                            NewRow("cantidad") = CInt(row!cantidad)
                            NewRow("cantidadtmp") = CInt(row!cantidadtmp)
                            NewRow("observacion") = ""
                        End If
                    End If
                ElseIf row!idauditoria > 0 Then
                    NewRow("codigo_producto") = row!codigo_producto
                    NewRow("producto") = row!producto
                    NewRow("idorden") = ""
                    NewRow("numero_orden") = ""
                    NewRow("codigo_estado") = ""
                    NewRow("idauditoria") = CInt(row!idauditoria)
                    NewRow("cantidad") = CInt(row!cantidad)
                    NewRow("cantidadtmp") = CInt(row!cantidad)
                    NewRow("observacion") = ""
                End If
                dtDetalletmp.Rows.Add(NewRow)
            Next
        Else
        End If
        ' The old table is cleared, then replaced by a copy of the rebuilt one and rebound to the
        ' grid.
        gcDetalle.DataSource = dtDetalletmp
        dtDetalle.Clear()
        dtDetalle = dtDetalletmp.Copy
        gcDetalle.DataSource = dtDetalle

    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Sub Eliminar()

        ' Deletes by product code after a confirmation that must return Tag "1" and a positive
        ' answer.
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then

            Dim Msg As New Mensaje_Confirmacion
            Msg.Titulo = "Eliminar"
            Msg.Mensaje = "¿Esta seguro de eliminar el Código: " & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "?"
            Msg.ShowDialog()
            If Msg.Tag = "1" Then
                If Msg.Respuesta = True Then
                    Dim cproducto As String = gvDetalle.GetFocusedRowCellValue("producto")
                    ' Every line with that code is deleted, so repeated entries of one product go
                    ' together.
                    For Each row2 As DataRow In dtDetalle.Select("codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "'")
                        row2.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminando", "Se elimino el Código: " & cproducto, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

        ' AcceptChanges removes the deleted rows for good, so the row count in validar and the
        ' quantity sum in agregar no longer see them.
        dtDetalle.AcceptChanges()
        gcDetalle.DataSource = dtDetalle
        gvDetalle.RefreshData()
        gvDetalle.BestFitColumns()
    End Sub
    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick

        agregar()
    End Sub
    Sub agregar()

        Try

            ' Moving focus and calling UpdateCurrentRow commit a pending grid edit into dtDetalle
            ' before quantities are read.
            txtGlosa.Focus()
            gvDetalle.UpdateCurrentRow()
            txtGlosa.Focus()
            ' validar returns True when saving must stop.
            If validar() Then
                Exit Sub
            Else
                BE.IDSEPARACION_TIPO = cboTipo.EditValue
                BE.GLOSA = txtGlosa.Text
                ' Checked maps to code "01"/ACTIVO, unchecked to "05"/ANULADO.
                If ckEstado.Checked = True Then
                    BE.CODIGO_ESTADO = "01"
                    BE.ESTADO = "ACTIVO"
                Else
                    BE.CODIGO_ESTADO = "05"
                    BE.ESTADO = "ANULADO"

                End If

                BE.FECHA_EMISION = deFechaInicio.EditValue

                ' strIdOrden and strNumeroOrden hold the last values written by fin, or 0 after a
                ' hand-built list.
                BE.IDORDEN = strIdOrden
                BE.NUMERO_ORDEN = strNumeroOrden
                BE.IDAUDITORIA = strIdAuditoria
                ' A new separation needs a positive total quantity: lines of 0 and 0 are refused,
                ' 0 and 2 are saved. Updates skip this check.
                If IdSeparacionStock = 0 Then
                    Dim SumCantidad As Integer = 0
                    For Each row As DataRow In dtDetalle.Rows
                        SumCantidad += CInt(row!cantidad)
                    Next
                    If SumCantidad > 0 Then
                        Dim res As Boolean = TelviZo.BusinessLogic.SeparacionStock_BL.Nuevo(BE, dtDetalle)
                        If res = True Then
                            AlertControl1.Show(Me, "Éxito", "Se Guardo el despacho con exito.", "", My.Resources.accept)
                            Padre.Buscar()
                            Me.Close()
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "No Puede realizar separacion, al menos un producto debe tener stock ", My.Resources.problema)
                    End If
                Else
                    Dim res As Boolean = TelviZo.BusinessLogic.SeparacionStock_BL.Actualizar(BE, dtDetalle)
                    If res = True Then
                        AlertControl1.Show(Me, "Éxito", "Se Actualizo el despacho con exito.", "", My.Resources.accept)
                        Padre.Buscar()
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure while saving is shown with the exception message, and the form stays
            ' open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True, meaning stop, when there are no detail lines.
    ''' </summary>
    Public Function validar()
        Dim cad As Boolean = False

        If dtDetalle.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron registro.", "", My.Resources.problema)
            cad = True
        End If
        Return cad
    End Function

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Writes to a fixed file name in the temp folder, so each export overwrites the last, then
    ''' opens it with the program the shell associates with it.
    ''' </summary>
    Sub Exportar()

        Dim archivo As String
        archivo = IO.Path.Combine(IO.Path.GetTempPath(), "Separacion_Detalle_.xls")
        gvDetalle.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)
    End Sub

    Private Sub txtNumeroOrden_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroOrden.KeyPress
        ' Only digits and control keys reach the box; Enter starts the same search as btnBuscar.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        Else
            Select Case e.KeyChar
                Case Convert.ToChar(Keys.Enter)

                    If txtNumeroOrden.Text = "" Then
                        AlertControl1.Show(Me, "Advertencia", "Debe Ingresar Nro Orden de Compra", "Advertencia", My.Resources.problema)
                    ElseIf Not BackgroundWorker1.IsBusy Then
                        strNumeroBusqueda = txtNumeroOrden.Text
                        BackgroundWorker1.RunWorkerAsync()
                    End If

            End Select
        End If
    End Sub
  
    ''' <summary>
    ''' Runs on a worker thread and touches no controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        inicio()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread; on error, dtDetalle and the grid are left as they were.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", e.Error.Message, My.Resources.problema)
            Exit Sub
        End If
        dtDetalle = dtOrdenBusqueda
        dtDetalletmp = dtDetalle.Copy
        dtDetalletmp.Clear()
        fin()
    End Sub
    Sub inicio()
        ' Order lines are fetched only when their status code is '25'.
        dtOrdenBusqueda = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles3(strNumeroBusqueda, " and b.CODIGO_ESTADO='25' ")
    End Sub
    ''' <summary>
    ''' Rebuilds the order's lines with stock checks; adding and removing lines are disabled once an
    ''' order has any lines.
    ''' </summary>
    Sub fin()
        If dtDetalle.Rows.Count > 0 Then
            btnAgregar.Enabled = False
            btnEliminar.Enabled = False
            Dim Res As Boolean
            Dim Stock As Integer
            ' The order result lacks these columns, so they are added to the scratch table before
            ' it is filled.
            dtDetalletmp.Columns.Add("observacion", GetType(String))
            dtDetalletmp.Columns.Add("cantidadtmp", GetType(String))
            dtDetalletmp.Columns.Add("idauditoria", GetType(String))
            For Each row As DataRow In dtDetalle.Rows
                Res = TelviZo.BusinessLogic.SeparacionStock_BL.BuscarEnSeparacion(row!codigo_producto, deFechaInicio.EditValue)


                Dim NewRow As DataRow = dtDetalletmp.NewRow
                NewRow("codigo_producto") = row!codigo_producto
                NewRow("producto") = row!producto
                NewRow("idorden") = row!idorden
                NewRow("numero_orden") = row!numero_orden
                NewRow("codigo_estado") = row!codigo_estado
                NewRow("idauditoria") = strIdAuditoria

                ' Overwritten on every line, so the last line's order id and number are the ones
                ' saved.
                strIdOrden = row!idorden
                strNumeroOrden = row!numero_orden

                If Res = True Then
                    NewRow("cantidad") = 0
                    NewRow("cantidadtmp") = 0
                    ' The date shown is the form's date, read from deFechaInicio.
                    NewRow("observacion") = "Este Producto ya fue Separado el dia " & deFechaInicio.DateTime.Day & "/" & deFechaInicio.DateTime.Month & "/" & deFechaInicio.DateTime.Year
                Else
                    Stock = TelviZo.BusinessLogic.SeparacionStock_BL.BuscarEnAlmacen(row!codigo_producto)
                    ' Unlike the picker path, the check compares stock with cantidad, and a stock
                    ' of 0 keeps the request in cantidadtmp.
                    If Stock = 0 Then
                        NewRow("cantidad") = 0
                        NewRow("cantidadtmp") = CInt(row!cantidad)
                        NewRow("observacion") = "Stock no disponible, no se puede asignar " & CInt(row!cantidad)
                    ElseIf Stock < CInt(row!cantidad) Then
                        NewRow("cantidad") = Stock
                        NewRow("cantidadtmp") = CInt(row!cantidad)
                        NewRow("observacion") = "Stock menor que cantidad solicitada " & CInt(row!cantidad)
                    Else
                        NewRow("cantidad") = CInt(row!cantidad)
                        NewRow("cantidadtmp") = CInt(row!cantidad)
                        NewRow("observacion") = ""
                    End If
                End If
                dtDetalletmp.Rows.Add(NewRow)
            Next
        Else
        End If
        ' When the order has no lines, dtDetalle becomes an empty copy and the grid shows nothing.
        dtDetalle.Clear()
        dtDetalle = dtDetalletmp.Copy
        gcDetalle.DataSource = dtDetalle
    End Sub

    ''' <summary>
    ''' Same search as pressing Enter in the order number box.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        If txtNumeroOrden.Text = "" Then
            AlertControl1.Show(Me, "Advertencia", "Debe Ingresar Nro Orden de Compra", "Advertencia", My.Resources.problema)
        ElseIf Not BackgroundWorker1.IsBusy Then
            strNumeroBusqueda = txtNumeroOrden.Text
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
End Class
