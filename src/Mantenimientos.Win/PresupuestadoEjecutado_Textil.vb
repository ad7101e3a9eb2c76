' Loads a table comparing budgeted and executed textile production from Produccion_BL on a
' background worker, shows it in a DevExpress grid, exports it to Excel and opens a product kardex
' for the focused row. actualizar locks the buttons and starts hiloDatos. Its DoWork handler runs
' actualizar_inicio, which fills TB or records the exception text in msg_error. RunWorkerCompleted
' runs actualizar_fin, which unlocks the buttons and either shows that error or binds TB to the
' grid. TB and msg_error are the only state passed between the two phases.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

'I+D Textil
Public Class PresupuestadoEjecutado_Textil
    ''' <summary>
    ''' Last result loaded by the worker; it reaches the grid only when actualizar_fin finds no
    ''' error.
    ''' </summary>
    Dim TB As New DataTable
    Dim comboProceso As New DataTable
    ''' <summary>
    ''' An empty value means the last load succeeded; it is reset before each load and after the
    ''' error is shown.
    ''' </summary>
    Dim msg_error As String
    Dim proceso As String
    Dim filas() As DataRow

    Public Sub inicio()

    End Sub
    Public Sub exportar()
        Dim strFile As String
        ' The export goes to a path in the temp directory built from a random name plus the suffix;
        ' no file is created before the export.
        strFile = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_Presupuestado_vs_Ejecutado.xls"
        ' Exports the grid view's rows as they are currently displayed.
        gvPrincipal.ExportToXls(strFile)


        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the new file with the program the shell associates with .xls files.
        Process.Start(strFile)
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' Refuses a new load while either worker is running, because calling RunWorkerAsync on a
        ' busy BackgroundWorker throws.
        If hiloDatos.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            If hiloContabilizar.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando la contabilización, primero debe cancelarla", "error", My.Resources.problema)
            Else
                ' These buttons stay disabled until actualizar_fin re-enables them, so only one
                ' load runs at a time.
                btnBuscar.Enabled = False
                btnActualizar.Enabled = False
                btnKardex.Enabled = False
                lblProgreso.Visible = True
                beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                hiloDatos.RunWorkerAsync()
            End If
        End If
    End Sub
    Public Sub actualizar_inicio()
        msg_error = ""
        Try
            ' "T" sends "*" to request every product and "P" sends the code picked in busProducto.
            ' For any other value TB keeps its previous rows, and those rows are bound again.
            If rgFiltro.EditValue = "T" Then
                TB = Produccion_BL.Presupuestado_Ejecutado_Textil("*")
            ElseIf rgFiltro.EditValue = "P" Then
                TB = Produccion_BL.Presupuestado_Ejecutado_Textil(busProducto.Codigo)
            End If

        Catch ex As Exception
            ' The exception is not rethrown; its message is the only signal actualizar_fin gets.
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()

        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnKardex.Enabled = True

        lblProgreso.Visible = False
        btnSalir.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error the grid keeps its earlier data source, so old rows stay visible.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", msg_error, "error", My.Resources.problema)
            msg_error = ""
            Exit Sub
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

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnBuscar2_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKardex.ItemClick
        Kardex_Producto()
    End Sub
    Sub Kardex_Producto()
        Dim KardexProducto As New KardexProducto
        ' Opens the kardex only when the focused row has a non-empty product code.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            KardexProducto.MdiParent = Me.MdiParent
            ' A zero warehouse id is passed on as 0.
            KardexProducto.Codigo_Almacen = IIf(gvPrincipal.GetFocusedRowCellValue("idalmacen") <> 0, gvPrincipal.GetFocusedRowCellValue("idalmacen"), 0)
            KardexProducto.Id_Registro = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
            ' The kardex covers the current month to date, from the 1st of this month to today.
            KardexProducto.Fecha_Ini = New Date(Now.Year, Now.Month, 1)
            KardexProducto.Fecha_Fin = Format(Now.Date, "")
            KardexProducto.Costos = True

            ' If the form is already visible, it is brought to the front and reloaded; otherwise
            ' it is shown as an MDI child of this form's parent.
            If KardexProducto.Visible Then
                KardexProducto.Focus()
                KardexProducto.Cargar_Datos()
            Else
                KardexProducto.Show()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
    End Sub

    Private Sub gvPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles gvPrincipal.DoubleClick

        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Kardex_Producto()
        End If
    End Sub

    Private Sub rgFiltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgFiltro.SelectedIndexChanged
        ' "T" hides the product selector and uses btnBuscar2 to search. "P" shows the selector
        ' with btnBuscar. Any other value is treated like "T".
        If rgFiltro.EditValue = "T" Then
            lbProducto.Visible = False
            busProducto.Visible = False
            btnBuscar.Visible = False
            btnBuscar2.Visible = True
        ElseIf rgFiltro.EditValue = "P" Then
            lbProducto.Visible = True
            busProducto.Visible = True
            btnBuscar.Visible = True
            btnBuscar2.Visible = False
        Else
            lbProducto.Visible = False
            busProducto.Visible = False
            btnBuscar.Visible = False
            btnBuscar2.Visible = True
        End If
    End Sub

    Private Sub btnBuscar2_Click_1(sender As Object, e As EventArgs) Handles btnBuscar2.Click
        actualizar()
    End Sub
End Class
