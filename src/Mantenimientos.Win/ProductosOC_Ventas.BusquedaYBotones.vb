' Handlers for a receiving form built around a detail grid of order lines. The shared flag
' `editor` gates editing: `btnEditar` sets it, and any rejection in `ShowingEditor` clears it.
' `SW_MarcaDescarca` alternates `btnMarca` between marking and unmarking every row. Two background
' workers run queries while `BarEditItem1` is shown, and errors reach the UI thread through
' `msg_error_productos`. `Exportar` writes the focused grid view to a temporary Excel file and
' opens it.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios.ComboBox
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports SPM

Partial Public Class ProductosOC_Ventas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Editing is refused unless `btnEditar` has set `editor`. The checks below do not exit early,
    ''' so several of them can cancel the edit and each can raise its own alert.
    ''' </summary>
    Private Sub GridView1_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles gvDetalle.ShowingEditor
        If editor = False Then
            e.Cancel = True
            Exit Sub
        End If

        ' This is the ordered quantity plus its tolerance fraction. For example, `cantidad` 100
        ' with `tolerancia_ingreso` 0.05 gives 105, and the row is blocked when
        ' `cantidad_atendida` equals exactly 105.
        Dim totalOC As Decimal = 0.0
        totalOC = (gvDetalle.GetFocusedRowCellValue("cantidad") + (gvDetalle.GetFocusedRowCellValue("cantidad") * gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso")))

        ' `Or` evaluates every operand. `Val` reads the leading number of the bottles value, so
        ' text that does not start with a number counts as 0.
        If gvDetalle.GetFocusedRowCellValue("porRecepcionar") < 0 Or (Val(gvDetalle.GetFocusedRowCellValue("porRecepcionarBotellas")) < 0) Or totalOC = gvDetalle.GetFocusedRowCellValue("cantidad_atendida") Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede ingresar una cantidad mayor a lo comprado.", "", My.Resources.problema)
        End If

        ' Rows with state code "38" or "40" (checked further down) are both rejected with the same
        ' message.
        If gvDetalle.GetFocusedRowCellValue("codigo_estado") = "38" Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede seleccionar un item en el estado Liquidado.",
                             "", My.Resources.problema)
        End If

        ' This compares against `cantidad` and `botellasOC` without the tolerance added in
        ' `totalOC`.
        If gvDetalle.GetFocusedRowCellValue("recepcionar") > gvDetalle.GetFocusedRowCellValue("cantidad") Or gvDetalle.GetFocusedRowCellValue("recepcionarBotellas") > gvDetalle.GetFocusedRowCellValue("botellasOC") Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede ingresar una cantidad mayor a lo comprado.", "", My.Resources.problema)
        End If

        If gvDetalle.GetFocusedRowCellValue("codigo_estado") = "40" Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede seleccionar un item en el estado Liquidado.",
                               "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Only the first two tab pages are handled, and any other tab leaves the buttons as they were.
    ''' Export stays hidden on both of these pages.
    ''' </summary>
    Private Sub XtraTabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl1.Click
        If Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
            Me.btnGeneraIngreso.Visibility = BarItemVisibility.Always
            Me.btnEditar.Visibility = BarItemVisibility.Always
            Me.btnExportar.Visibility = BarItemVisibility.Never
        ElseIf Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage2 Then
            Me.btnGeneraIngreso.Visibility = BarItemVisibility.Never
            Me.btnEditar.Visibility = BarItemVisibility.Never
            Me.btnExportar.Visibility = BarItemVisibility.Never
        End If
    End Sub

    Private Sub GridControl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcCabeceraH.Click
        ' `RunWorkerAsync` throws if the worker is still running, so a second click is refused
        ' with an alert.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            BarEditItem1.Visibility = BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
            ' The historic detail grid is emptied so it does not show lines from the previously
            ' clicked header while the new query runs.
            gcDetalleH.DataSource = Nothing
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' `DoWork` runs on a thread-pool thread. Work that touches controls belongs in `hilo_fin`,
        ' which `RunWorkerCompleted` calls back on the UI thread.
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' `editor` is set before calling `ShowEditor`, which raises `ShowingEditor`, where the
        ' flag is checked.
        editor = True
        gvDetalle.ShowEditor()
    End Sub

    Private Sub btnBuscarProductos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        buscaProductos()
    End Sub

    Sub buscaProductos()
        ' The busy indicator stays visible until `buscaProductos_fin` hides it when
        ' `BackgroundWorker2` completes.
        BarEditItem1.Visibility = BarItemVisibility.Always
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    Sub buscaProductos_inicio()
        Try

        Catch ex As Exception
            ' The message is stored rather than shown because this runs on the worker thread.
            ' `buscaProductos_fin` displays it from the UI thread.
            msg_error_productos = ex.Message
        End Try
    End Sub

    Sub buscaProductos_fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        If msg_error_productos <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error_productos, My.Resources.problema)
            ' The message is reset so the next search does not repeat an old error.
            msg_error_productos = ""
        End If
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        buscaProductos_inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        buscaProductos_fin()
    End Sub

    Private Sub btnBuscarHistoricos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarHistoricos.Click
        buscarhistoricos()
    End Sub

    Sub Exportar()

        ' `GetTempFileName` returns a path to a new `.tmp` file. Appending the suffix yields a
        ' separate path ending in `.xls`, which the export creates.
        Dim archivo_temporal As String = My.Computer.FileSystem.GetTempFileName() & "EntregaConOC.xls"

        ' Whichever grid view has focus is exported. If none of the four has focus, `gcDetalle`
        ' exports its main view.
        If Me.gvCabecera.IsFocusedView Then
            Me.gvCabecera.ExportToXls(archivo_temporal)
        ElseIf Me.gvCabeceraH.IsFocusedView Then
            Me.gvCabeceraH.ExportToXls(archivo_temporal)
        ElseIf Me.gvDetalle.IsFocusedView Then
            Me.gvDetalle.ExportToXls(archivo_temporal)
        ElseIf Me.gvDetalleH.IsFocusedView Then
            Me.gvDetalleH.ExportToXls(archivo_temporal)
        Else
            Me.gcDetalle.ExportToXls(archivo_temporal)
        End If

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Starting a process with a file path opens it in the application associated with `.xls`.
        System.Diagnostics.Process.Start(archivo_temporal)
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnMarca_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarca.ItemClick
        Dim entregar As Decimal = 0.0
        Dim entregado As Decimal = 0.0

        ' The marking pass: rows not yet fully delivered are checked and given their whole
        ' remaining quantity to receive, and fully delivered rows are unchecked. For example,
        ' `cantidad` 10, `cantidad_atendida` 4 and `recepcionar` 0 give `entregado` 4, so the row
        ' gets `ok` True, `recepcionar` 6 and `porRecepcionar` 0.
        If SW_MarcaDescarca = True Then
            For Each dr As DataRow In TBDet.Rows

                entregado = (dr("recepcionar") + dr("cantidad_atendida"))
                entregado = Math.Round(entregado, 2)

                If SW_MarcaDescarca = True Then
                    If entregado >= dr("cantidad") Then
                        dr("ok") = False

                    Else
                        dr("ok") = True
                        entregar = 0.0
                        dr("recepcionar") = (dr("cantidad") - dr("cantidad_atendida"))
                        dr("porRecepcionar") = 0
                    End If
                End If
            Next
            ' `AcceptChanges` leaves these edits marked as unchanged rows, so a later `GetChanges`
            ' on `TBDet` will not return them.
            TBDet.AcceptChanges()
            gvDetalle.RefreshData()
            SW_MarcaDescarca = False
            btnMarca.Caption = "Desmarcar Todo"
        Else
            ' The unmarking pass: `SW_MarcaDescarca` is False here, so every row is unchecked and
            ' its remaining quantity moves back to `porRecepcionar`. For example, 10 − 4 gives 6,
            ' with `recepcionar` reset to 0.
            For Each dr As DataRow In TBDet.Rows
                dr("ok") = SW_MarcaDescarca
                entregar = (dr("cantidad") - dr("cantidad_atendida"))
                dr("recepcionar") = 0
                dr("porRecepcionar") = entregar
            Next
            TBDet.AcceptChanges()
            gvDetalle.RefreshData()
            SW_MarcaDescarca = True
            btnMarca.Caption = "Marcar Todo"
        End If

    End Sub
End Class
