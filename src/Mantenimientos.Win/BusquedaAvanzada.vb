' Searches products by category, line, free text and a list of chosen characteristic items,
' running the query on a background worker. Picked characteristic/item pairs collect in
' TBCaracteristicas, shown in gcFiltro. actualizar copies the control values into fields, joins
' the item ids and starts BackgroundWorker1. hilo_inicio runs on the worker thread and writes only
' TB and msg_error. hilo_fin runs when the worker completes: it restores the buttons and either
' reports the error or binds TB to gcProductos. Results can be exported to Excel or opened for
' editing.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraBars

Public Class BusquedaAvanzada

    ''' <summary>
    ''' Columns are added in inicio on Load, so rows can only be added after the form has loaded.
    ''' </summary>
    Dim TBCaracteristicas As New DataTable
    ''' <summary>
    ''' Replaced by each search on the worker thread and bound to gcProductos only in hilo_fin.
    ''' </summary>
    Dim TB As New DataTable
    Dim msg_error As String
    ''' <summary>
    ''' Snapshot of the search inputs, taken on the UI thread in actualizar so that hilo_inicio
    ''' never reads controls; iditem holds the item ids joined by commas.
    ''' </summary>
    Dim codigo_categoria, codigo_linea, filtro, iditem As String
    ''' <summary>
    ''' Only set when the filter text is not empty; otherwise it keeps its previous value, which is
    ''' 0 before any text search.
    ''' </summary>
    Dim tipoBusqueda As Integer

    Private Sub cboCaracteristicas_Actualizado(ByVal Valor As String) Handles cboCaracteristicas.Actualizado
        ' When the characteristic changes, the item combo is cleared and restricted to that
        ' characteristic's items through a filter expression.
        If cboCaracteristicas.Codigo <> Nothing Then
            cboCaracteristicaItems.Limpiar()
            cboCaracteristicaItems.Filtro = "a.idcaracteristica=" & cboCaracteristicas.Codigo
        End If
    End Sub
#Region "Metodos y Eventos"
#Region "Metodos"
    Private Sub cboAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAgregar.Click
        agregar()
    End Sub
    Sub agregar()
        ' Val yields 0 for an empty or non-numeric code, so a missing selection is rejected here.
        If Val(cboCaracteristicas.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Caracteristica.", "", My.Resources.problema)
            cboCaracteristicas.Focus()

        ElseIf Val(cboCaracteristicaItems.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Item.", "", My.Resources.problema)
            cboCaracteristicaItems.Focus()
        Else
            Dim row As DataRow

            row = Nothing
            ' Pairs are not checked for duplicates, so adding the same item twice adds two rows
            ' and repeats its id in iditem.
            row = TBCaracteristicas.NewRow
            row("idcaracteristica") = cboCaracteristicas.Codigo
            row("iditem") = cboCaracteristicaItems.Codigo
            row("item") = cboCaracteristicaItems.Descripcion
            row("caracteristica") = cboCaracteristicas.Descripcion

            TBCaracteristicas.Rows.Add(row)
            gcFiltro.DataSource = TBCaracteristicas
            gvFiltro.BestFitColumns()

            cboCaracteristicas.Limpiar()
            cboCaracteristicaItems.Limpiar()
        End If

    End Sub
    Sub eliminar()
        ' Deletion only happens when the focused row has a positive characteristic id.
        If gvFiltro.GetFocusedRowCellValue("idcaracteristica") > 0 Then

            ' Matches on both ids, so every duplicate of the focused pair is removed at once; for
            ' example, ids 3 and 12 build "idcaracteristica=3 and iditem=12". Select returns an
            ' array, so removing rows inside the loop does not disturb the iteration.
            For Each Drs As DataRow In TBCaracteristicas.Select("idcaracteristica=" & gvFiltro.GetFocusedRowCellValue("idcaracteristica") & " and iditem=" & gvFiltro.GetFocusedRowCellValue("iditem") & "")
                TBCaracteristicas.Rows.Remove(Drs)
            Next
            TBCaracteristicas.AcceptChanges()

        End If
    End Sub
    Sub inicio()
        ' Hidden here and shown again only while a search runs.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")

        TBCaracteristicas.Columns.Add("idcaracteristica", GetType(Integer))
        TBCaracteristicas.Columns.Add("iditem", GetType(Integer))

        TBCaracteristicas.Columns.Add("item", GetType(String))
        TBCaracteristicas.Columns.Add("caracteristica", GetType(String))
        TBCaracteristicas.AcceptChanges()

    End Sub
    Sub Cargar_Linea()
        Try
            ' Runs on every category change, and failures appear as an alert instead of
            ' propagating.
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub cboEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEliminar.Click
        eliminar()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Sub actualizar()
        ' RunWorkerAsync throws if the worker is still running, so a second search is refused
        ' here.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        If cbCategoria.EditValue = Nothing Then
            codigo_categoria = ""
        Else
            codigo_categoria = cbCategoria.EditValue
        End If
        If cbLinea.EditValue = Nothing Then
            codigo_linea = ""
        Else
            codigo_linea = cbLinea.EditValue
        End If

        If txtFlitro.EditValue = Nothing Then
            filtro = ""
        Else
            filtro = txtFlitro.EditValue
            If rgFiltro.SelectedIndex = 0 Then
                tipoBusqueda = 1
            ElseIf rgFiltro.SelectedIndex = 1 Then
                tipoBusqueda = 2
            ElseIf rgFiltro.SelectedIndex = 2 Then
                tipoBusqueda = 3
            End If

        End If

        ' The buttons stay disabled until hilo_fin re-enables them.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False

        ' Rows with items 4 and 9 build "4,9,", which is trimmed to "4,9"; with no rows, iditem
        ' stays Nothing and is passed as it is.
        iditem = Nothing
        For Each row As DataRow In TBCaracteristicas.Rows
            iditem = iditem & row("iditem") & ","
        Next
        If iditem <> "" Then iditem = iditem.Substring(0, iditem.Length - 1)
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Sub hilo_inicio()
        ' Reset on every run so that an earlier failure is not reported again.
        msg_error = ""
        Try
            ' Exceptions are caught here because hilo_fin decides what to show from msg_error
            ' alone.
            TB = Producto_BL.Listar_Todos(filtro, tipoBusqueda, codigo_categoria, codigo_linea, "", True, iditem, True, False, Nothing)
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Raised through RunWorkerCompleted on the UI thread, so it can touch controls.
    ''' </summary>
    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
        Else

            gcProductos.DataSource = TB
            gvProductos.BestFitColumns()
            ' Set after BestFitColumns so the best fit does not widen this column again.
            colDescripcionTecnica.Width = 50

        End If
    End Sub
    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub
    Public Sub Exportar()
        ' The export goes to the temp file name with a suffix appended, then opens in the
        ' application associated with .xls.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
        gvProductos.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

#End Region
#End Region

    Private Sub BusquedaAvanzada_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Dim obj As New ProductoCompletoEdit
        ' With no focused row, the editor receives Nothing as its id.
        obj.Id_Registro = gvProductos.GetFocusedRowCellValue("codigo_producto")
        obj.ShowDialog()
    End Sub

    Private Sub cboCaracteristicaItems_Actualizado(ByVal Valor As String) Handles cboCaracteristicaItems.Actualizado
        ' Choosing an item adds the pair immediately, without clicking cboAgregar.
        If Val(cboCaracteristicaItems.Codigo) > 0 Then
            agregar()
        End If
    End Sub

    Private Sub btnLimpiarCaracteristicas_Click(sender As Object, e As EventArgs) Handles btnLimpiarCaracteristicas.Click
        ' Clear removes the rows but keeps the columns defined in inicio.
        TBCaracteristicas.Clear()
        gcFiltro.DataSource = TBCaracteristicas
        gvFiltro.RefreshData()
        cboCaracteristicas.Limpiar()
        cboCaracteristicaItems.Limpiar()
    End Sub


End Class
