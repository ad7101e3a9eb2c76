''' <summary>
''' Lists warehouse stock balances for the chosen warehouse, category, lines, brands and text
''' filter, and turns the checked grid rows into lines for a Solicitud_Edit form. Actualizar copies
''' control values into the private fields on the UI thread, disables the query buttons and starts
''' BackgroundWorker1. DoWork runs Actualizar_Inicio, which reads only those fields and leaves
''' either a new TB or an error text in Msje_Error. RunWorkerCompleted calls Actualizar_Fin, which
''' re-enables the buttons and binds TB or shows the error. Inicio runs on Load and must come first,
''' since it fills the combos and the stock-zero flag that the query uses.
''' </summary>
Public Class StockMRP

    ''' <summary>
    ''' Written by the worker and bound to the grid afterwards; Nuevo selects the checked rows from
    ''' this same table, so the grid's "ok" edits must reach it.
    ''' </summary>
    Private TB As New DataTable
    Private IdAlmacen As Integer
    Private Codigo_Categoria As String
    Private Codigo_Linea() As String
    Private Codigo_Temporada() As String
    Private Codigo_Marca() As String
    Private Filtro As String
    ''' <summary>
    ''' Read once from the app setting in Inicio and passed unchanged to every query.
    ''' </summary>
    Private Flag_Stock_Cero_Consultas As String
    ''' <summary>
    ''' An empty string means the last query succeeded; Actualizar_Fin tests only this to pick
    ''' between alert and binding.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' Set only when filter text is given, so with an empty filter the previous run's value is
    ''' kept.
    ''' </summary>
    Private TipoBusqueda As TelviZo.BusinessEntities.Definiciones.eTipoBusqueda

    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Yes asks the worker to cancel and lets the form close; No or Cancel keeps it open.
        If BackgroundWorker1.IsBusy = True Then
            If (MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes) Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Man_Plan_Cuentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form has closed, because DoWork never reads
        ' CancellationPending; this stops Actualizar_Fin from touching disposed controls.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        ' Pushing the checkbox value and committing the row at once puts the check into TB
        ' immediately, instead of leaving it in the editor until focus moves.
        If e.Column.FieldName = "ok" Then
            Me.GridView1.SetFocusedValue(e.Value)
            Me.GridView1.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnSolicitud_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Public Sub Inicio()
        Try
            cbAlmacen.Properties.DataSource = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, "", 0)
            ' A missing "idalmacen" setting leaves the combo empty, and Actualizar then queries
            ' with IdAlmacen 0.
            cbAlmacen.EditValue = System.Configuration.ConfigurationManager.AppSettings("idalmacen")

            Flag_Stock_Cero_Consultas = System.Configuration.ConfigurationManager.AppSettings("flag_stock_cero_consultas")

            cbCategoria.Properties.DataSource = TelviZo.BusinessLogic.Familia_Categoria_BL.Lista_CB(True, False)
            cbMarca.Properties.DataSource = TelviZo.BusinessLogic.Marca_BL.Lista_CB(False, False)

        Catch ex As Exception
            ' A failure leaves the lists loaded before it in place and the form open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub personaliza()
        ' Only the Telvizo credential hides the purchase code column; every other credential
        ' leaves it as designed.
        Select Case TelviZo.BusinessEntities.General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.Telvizo
                colCodigoCompra.Visible = False
            Case Else
        End Select
    End Sub

    Public Sub Cargar_Linea()
        Try
            ' The lines depend on the category, so they are reloaded each time the category
            ' changes.
            cbLinea.Properties.DataSource = TelviZo.BusinessLogic.Familia_Linea_BL.Lista_CB(CStr(cbCategoria.EditValue), False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        ' Only one query runs at a time, because the fields and TB are shared with the worker.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            If cbCategoria.EditValue = Nothing Then Codigo_Categoria = "" Else Codigo_Categoria = cbCategoria.EditValue
            ' The checked combos return a comma-separated text: "01, 03" has its spaces removed
            ' and splits to {"01","03"}, while an empty value gives the one-element array {""}.
            Me.Codigo_Linea = Me.cbLinea.EditValue.ToString.Replace(" ", "").Split(CChar(","))
            Me.Codigo_Marca = Me.cbMarca.EditValue.ToString.Replace(" ", "").Split(CChar(","))

            If Me.cbAlmacen.EditValue = Nothing Then
                IdAlmacen = 0
            Else
                IdAlmacen = Me.cbAlmacen.EditValue
            End If
            ' The search mode is chosen only with text present: index 0 searches by code, 1 by
            ' description and 2 by both.
            If txtFlitro.EditValue = Nothing Then
                Filtro = ""
            Else
                Filtro = txtFlitro.EditValue
                If rgFiltro.SelectedIndex = 0 Then
                    TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Codigo
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Descripcion
                ElseIf rgFiltro.SelectedIndex = 2 Then
                    TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Todos
                End If
            End If
            ' Shows the progress item and disables everything that starts a query or reads TB
            ' until Actualizar_Fin runs.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnNuevo.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub Actualizar_Inicio()
        ' Cleared first so an error from an earlier run does not hide this run's success.
        Msje_Error = ""
        Try
            ' Runs on the worker thread, so it uses only the fields set by Actualizar and touches
            ' no controls.
            TB = TelviZo.BusinessLogic.Con_Logistica_BL.Listar_Almacen_Saldo(Filtro, TipoBusqueda, IdAlmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, Flag_Stock_Cero_Consultas)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnNuevo.Enabled = True
        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' On error this is skipped, so the grid keeps showing the previous result.
            Me.GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Public Sub Exportar()
        Dim temporal As String
        ' GetTempFileName creates an empty temporary file, and the suffix makes a new path beside
        ' it, such as "tmp1A.tmp_Stocks.xls", which the export then writes.
        temporal = My.Computer.FileSystem.GetTempFileName() + "_Stocks.xls"
        Me.GridView1.ExportToXls(temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(temporal)
    End Sub

    Public Sub Nuevo()
        ' Commits any pending edit so the last checkbox change is in TB before the Select.
        GridView1.UpdateCurrentRow()
        If GridView1.RowCount = 0 Then
            AlertControl1.Show(Me, "Error", "No ha elegido ningun producto", "error", My.Resources.problema)
            Exit Sub
        End If
        ' True concatenates as "True", so the filter reads ok='True' and matches only checked
        ' rows.
        Dim dr() As DataRow = TB.Select("ok='" & True & "'")
        If dr.Length = 0 Then
            AlertControl1.Show(Me, "Error", "No ha elegido ningun producto", "error", My.Resources.problema)
            Exit Sub
        End If

        Dim dtDetalle As New DataTable
        Dim drDetalle As DataRow
        Dim xAlmacen As New TelviZo.BusinessEntities.Almacen_BE
        ' The returned table receives the new rows, and its columns are the ones filled below.
        dtDetalle = TelviZo.BusinessLogic.Compra_Solicitud_BL.Listar_Todos_Detalles(0)
        Dim ArregloDR() As DataRow = TB.Select("ok='" & True & "'")
        For Each drItem As DataRow In ArregloDR
            drDetalle = dtDetalle.NewRow
            ' The same warehouse is looked up on every pass, so each line gets identical idalmacen
            ' and abreviado values.
            xAlmacen = TelviZo.BusinessLogic.Almacen_BL.Obtener(CInt(cbAlmacen.EditValue))
            drDetalle("idalmacen") = xAlmacen.IdAlmacen
            drDetalle("abreviado") = xAlmacen.Abreviado
            drDetalle("codigo_producto") = drItem("codigo_producto")
            drDetalle("descripcion_articulo") = drItem("producto")
            drDetalle("codigo_unimed") = drItem("codigo_unimed")
            ' Each line starts with quantity 1, amount 0, state "01" and flag_inafecto "N".
            drDetalle("cantidad_solicitada") = 1
            drDetalle("importe_total") = 0
            drDetalle("codigo_estado") = "01"
            drDetalle("flag_inafecto") = "N"
            ' Brand, observation and reference price start empty and delivery today, as Solicitud_Edit's Agregar gives a line; Grabar reads them.
            drDetalle("marca") = ""
            drDetalle("obs_item") = ""
            drDetalle("precio_referencial") = 0
            drDetalle("fecha_entrega") = Now
            dtDetalle.Rows.Add(drDetalle)
        Next
        Dim frm As New Solicitud_Edit
        ' The built lines go to the form through Detalle, and it opens non-modally as a child of
        ' this form's MDI parent.
        frm.Id_Registro = 0
        frm.Detalle = dtDetalle
        frm.MdiParent = Me.MdiParent
        frm.Show()

    End Sub

End Class
