' Serves as a product-picking dialog. Products whose codigo_estado is '01' are loaded in the
' background, filtered by category, line and search text, into a grid where the user ticks rows
' and sets quantities. Actualizar and Nuevo copy the filter values into form fields on the UI
' thread and start BackgroundWorker1. DoWork fills TB through Actualizar_Inicio, and
' RunWorkerCompleted then binds TB or reports Msje_Error through Actualizar_Fin. Grabar puts the
' ticked rows of TB into Filas and closes with Tag "1". Both exit buttons close with Tag "0", so
' the caller checks Tag before reading Filas.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports Utilitarios.Utilitarios

Public Class TranAcuerdoProveedorProducto
    ''' <summary>
    ''' Written on the worker thread and read on the UI thread only after the worker completes, so
    ''' nothing else should touch it while BackgroundWorker1 is busy.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' These filter fields are copied from the controls before the worker starts, so the worker
    ''' never reads UI controls directly.
    ''' </summary>
    Dim Codigo_Categoria As String
    Dim Codigo_Linea As String
    Dim Filtro As String
    Dim Msje_Error As String
    Dim TipoBusqueda As Definiciones.eTipoBusqueda


    Private _Flag_Partida As Boolean
    Private _Filas() As DataRow
    Private _Partida As String

    Property Flag_Partida As Boolean
        Get
            Return (_Flag_Partida)
        End Get
        Set(ByVal value As Boolean)
            _Flag_Partida = value
        End Set
    End Property

    ''' <summary>
    ''' Filled by Grabar with the ticked rows of TB, which belong to TB rather than being copies.
    ''' </summary>
    Property Filas() As DataRow()
        Get
            Return (_Filas)
        End Get
        Set(ByVal value() As DataRow)
            _Filas = value
        End Set
    End Property

    Property Partida As String
        Get
            Return (_Partida)
        End Get
        Set(ByVal value As String)
            _Partida = value
        End Set
    End Property

    ''' <summary>
    ''' When a query is running, Yes requests cancellation and lets the form close, while No or
    ''' Cancel keeps it open. Cancellation only sets a flag, so the running query still finishes.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Tran_VentaRapida_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" tells the caller that no selection was confirmed.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        ' IIf evaluates both branches, and a DBNull flag is treated as "N". For a row already in
        ' an agreement, any cell edit is undone by clearing ok and setting cantidad to 0.
        If IIf(IsDBNull(GridView1.GetFocusedRowCellValue("flag_acuerdo")), "N", GridView1.GetFocusedRowCellValue("flag_acuerdo")) = "S" Then
            GridView1.SetFocusedRowCellValue("ok", False)
            GridView1.SetFocusedRowCellValue("cantidad", 0)
            GridView1.UpdateCurrentRow()
            AlertControl1.Show(Me, "Proceso Denegado", "El Item ya se encuentro en el acuerdo : " & GridView1.GetFocusedRowCellValue("documento"), "", My.Resources.problema)
            Exit Sub
        End If


        ' Keeps ok and cantidad consistent. Ticking ok sets cantidad to 1, and typing a quantity
        ' such as 5 ticks ok, so the row will be picked up by Grabar.
        If e.Column.FieldName = "ok" Then
            GridView1.SetFocusedValue(e.Value)
            GridView1.SetFocusedRowCellValue("cantidad", 1)
            GridView1.UpdateCurrentRow()
        ElseIf e.Column.FieldName = "cantidad" Then
            GridView1.SetFocusedRowCellValue("ok", True)
            GridView1.UpdateCurrentRow()
        End If

    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        ' Checked only after Listar_Todos returns, so cancellation cannot interrupt the query
        ' itself.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Skips the UI update when the run was cancelled or the form is already disposed, which
        ' avoids touching disposed controls.
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub


#Region "Metodos"
    ''' <summary>
    ''' Colours format conditions 0 and 1 from the TB_Estados rows for states '01' and '02'. If
    ''' either state or condition is absent, the exception goes to the alert, and the category list
    ''' is then not loaded because that step comes later.
    ''' </summary>
    Sub Inicio()
        Try
            Dim rowEstado As DataRow() = General.TB_Estados.Select("codigo_estado='01'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(rowEstado(0).Item("id_color"))

            Dim rowEstado1 As DataRow() = General.TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(rowEstado1(0).Item("id_color"))

            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Sub Cargar_Linea()
        Try
            ' Called on every category change, so the line list always matches the chosen
            ' category.
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(CStr(cbCategoria.EditValue), False)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        Else
            ' Comparing with Nothing is also true for an empty string, so an empty or null
            ' selection both become "", which means no category filter.
            If cbCategoria.EditValue = Nothing Then
                Codigo_Categoria = ""
            Else
                Codigo_Categoria = cbCategoria.EditValue
            End If


            If cbLinea.EditValue = Nothing Then
                Codigo_Linea = ""
            Else
                Codigo_Linea = cbLinea.EditValue
            End If


            ' TipoBusqueda is only reassigned when there is search text. With no text, or with an
            ' index outside 0–3, it keeps its previous value.
            If txtFlitro.EditValue = Nothing Then
                Filtro = ""
            Else
                Filtro = txtFlitro.EditValue

                If rgFiltro.SelectedIndex = 0 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.Todo
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.Descripcion
                ElseIf rgFiltro.SelectedIndex = 2 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.CodigoCompra
                ElseIf rgFiltro.SelectedIndex = 3 Then
                    TipoBusqueda = Definiciones.eTipoBusqueda.Codigo
                End If


            End If

            ' Shows the progress item and disables the buttons that could start another query.
            ' Actualizar_Fin turns them back on.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()

        End If


    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Errors are stored in Msje_Error instead of being thrown, so
    ''' Actualizar_Fin can report them on the UI thread.
    ''' </summary>
    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' The status filter is fixed to '01' whatever the other filters are.
            TB = Producto_BL.Listar_Todos(Filtro, TipoBusqueda, Codigo_Categoria, Codigo_Linea, "a.codigo_estado='01'", True, "", False, False, Nothing)
            Dim CustomerColumn As System.Data.DataColumn
            CustomerColumn = New System.Data.DataColumn
            CustomerColumn.DataType = System.Type.GetType("System.String")
            CustomerColumn.AllowDBNull = True
            CustomerColumn.Caption = "Let Time"
            CustomerColumn.ColumnName = "let_time"
            ' Adds a nullable text column let_time, empty for every row, after the load.
            TB.Columns.Add(CustomerColumn)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so it may safely update controls and bind
    ''' TB.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never


        btnNuevo.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If

    End Sub

    Sub Grabar()
        Try
            ' Commits any pending grid edit so that a just-ticked ok value reaches TB before the
            ' Select below.
            GridView1.UpdateCurrentRow()

            If GridView1.RowCount = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun producto", "error", My.Resources.problema)
                Exit Sub
            End If

            ' Builds the filter ok='True'. Because it queries TB rather than the view, ticked rows
            ' hidden by a grid filter are also returned.
            _Filas = TB.Select("ok='" & True & "'")
            If _Filas.Length = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun producto", "error", My.Resources.problema)
                Exit Sub
            End If

            ' Tag "1" tells the caller that Filas holds the selection.
            Me.Tag = "1"
            Me.Close()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Exportar()
        ' GetTempFileName creates an empty temp file, and appending the suffix yields a new path
        ' next to it. The export is written there and opened with the associated application.
        Dim Archivo As String = String.Concat(My.Computer.FileSystem.GetTempFileName, "_Productos.xls")
        GridView1.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(Archivo)
    End Sub

    Sub Auditoria()
        ' Opens the audit viewer for the focused row's idauditoria, then reruns the query with the
        ' current filters so the grid reflects any changes.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim VerDetalle As New Ver_Auditoria
            VerDetalle.Id_Registro = CInt(GridView1.GetFocusedRowCellValue("idauditoria"))
            VerDetalle.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Sub Nuevo()
        Try
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            Else
                ' After the product editor closes, the category and line filters are cleared and a
                ' code search on the editor's Id_Registro is started.
                Dim CrearPersona As New Man_Producto_Edit
                CrearPersona.ShowDialog()
                Codigo_Categoria = ""
                Codigo_Linea = ""
                Filtro = CrearPersona.Id_Registro
                TipoBusqueda = Definiciones.eTipoBusqueda.Codigo
                BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnNuevo.Enabled = False
                btnBuscar.Enabled = False
                btnAuditoria.Enabled = False
                BackgroundWorker1.RunWorkerAsync()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region
End Class
