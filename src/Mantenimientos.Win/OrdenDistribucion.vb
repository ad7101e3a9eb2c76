''' <summary>
''' Lists distribution-order headers for a date range and an optional seller, and runs edit, audit,
''' annul and export actions on the focused grid row. On load, inicio sets default dates and calls
''' actualizar. actualizar disables the toolbar and starts BackgroundWorker1. The worker's DoWork
''' runs hilo_inicio, which fills TB or Msje_Error. RunWorkerCompleted then runs hilo_fin, which
''' re-enables the buttons and either shows the error or binds TB to the grid.
''' </summary>
Public Class OrdenDistribucion
    ''' <summary>
    ''' Empty after a successful query, otherwise the exception message; hilo_fin reads it to choose
    ''' between alerting and binding.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' Filled by the worker and bound to the grid only when the query succeeded.
    ''' </summary>
    Private TB As New DataTable
    Private idvendedor As Integer

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim oForm As OrdenDistribucionEdit = New OrdenDistribucionEdit
        oForm.MdiParent = Me.MdiParent

        ' A form created on the line above has not been shown yet, so this always reaches Show.
        If oForm.Visible Then
            oForm.Focus()
        Else
            oForm.Show()
        End If
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnactualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Sub actualizar()
        ' Calling RunWorkerAsync on a busy worker throws, so a second query is rejected here
        ' instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        Else
            ' These stay disabled until hilo_fin runs, so no action can start while the query is
            ' in flight.
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub editar()
        ' Only a focused row with a positive id opens the editor; the id is passed so the form
        ' loads that order.
        If GridView1.GetFocusedRowCellValue("iddistribucion") > 0 Then
            Dim oForm As OrdenDistribucionEdit = New OrdenDistribucionEdit
            oForm.MdiParent = Me.MdiParent
            oForm.Iddistribucion = GridView1.GetFocusedRowCellValue("iddistribucion")
            If oForm.Visible Then
                oForm.Focus()
            Else
                oForm.Show()
            End If
        End If
    End Sub


    Sub inicio()
        ' Colors the grid's first format condition with the color of the state whose code is '05';
        ' dr(0) expects that state to exist.
        Dim dr As DataRow() = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='05'")
        GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(dr(0).Item("id_color"))

        ' Default range runs from the first day of the current month to now, e.g. on the 15th it
        ' covers the 1st through the current moment.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        actualizar()
    End Sub
    Sub hilo_inicio()
        Try
            ' Val yields 0 for text that is not numeric, so such a code and a zero code both send
            ' 0.
            If Val(cboVendedor.Codigo) <> 0 Then
                idvendedor = cboVendedor.Codigo
            Else
                idvendedor = 0
            End If
            TB = TelviZo.BusinessLogic.OrdenDistribucion_BL.listaCabecerasPorFecha(deFechaInicio.EditValue, deFechaFin.EditValue, idvendedor)
            ' Cleared on success so a failure from an earlier query does not block binding this
            ' result.
            Msje_Error = ""
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Sub hilo_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True

        ' On error the grid keeps its previous data source.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        Else
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        End If

    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub
    Private Sub OrdenDistribucion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' GetTempFileName creates a temp file and returns its path; the suffix makes a new name
        ' after it, e.g. "…tmp" + "Guia de Remision.xls".
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "Guia de Remision.xls"
        GridView1.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicación especifica", "", My.Resources.ok)
        ' Opens the file with whatever program the shell associates with .xls.
        Process.Start(archivo)
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        ' The row is tested by its order id, but the audit viewer receives the row's audit id.
        If GridView1.GetFocusedRowCellValue("iddistribucion") > 0 Then
            Dim oFrm As Ver_Auditoria = New Ver_Auditoria
            oFrm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            oFrm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If GridView1.GetFocusedRowCellValue("iddistribucion") > 0 Then
            Dim msj As New Mensaje_Confirmacion
            msj.Titulo = "Anulación"
            msj.Mensaje = "¿Esta seguro de anular la OD N° " & GridView1.GetFocusedRowCellValue("iddistribucion") & "?"
            ' The dialog is modal, so Respuesta is read only after the user closes it.
            msj.ShowDialog()
            If msj.Respuesta Then
                ' The grid is refreshed only when anular returns True; a False result shows no
                ' message.
                If TelviZo.BusinessLogic.OrdenDistribucion_BL.anular(GridView1.GetFocusedRowCellValue("iddistribucion"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo OD N° " & GridView1.GetFocusedRowCellValue("iddistribucion"), "", My.Resources.accept)
                    actualizar()
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
