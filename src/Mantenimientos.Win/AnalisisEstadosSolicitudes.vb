' Reshapes the table returned by AnalisisCompras_BL.analisisEstadoSolicitudes for the year in
' txtAnio so that each of its columns becomes a grid row with a state name and a count. Loading
' the form builds the result columns and starts a refresh. actualizar locks the toolbar and starts
' the hiloDatos worker, whose DoWork fills TBResultado through actualizar_inicio. Its completion
' runs actualizar_fin, which unlocks the toolbar and then binds the grid or reports the error. The
' worker and the completion handler share TBResultado and msg_error, and the buttons stay disabled
' in between so a second refresh cannot start while the worker is busy.
Imports TelviZo.BusinessLogic

Public Class AnalisisEstadosSolicitudes
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' TB holds the raw table from the business layer, and TBResultado holds the reshaped rows that
    ''' the grid shows.
    ''' </summary>
    Private TB As New DataTable
    Private TBResultado As New DataTable
    ''' <summary>
    ''' Written by the worker when loading fails, then read and cleared on the UI thread in
    ''' actualizar_fin.
    ''' </summary>
    Private msg_error As String

    ''' <summary>
    ''' The columns must exist before the first refresh, because actualizar clones this schema and
    ''' actualizar_inicio writes to these three names.
    ''' </summary>
    Public Sub inicio()
        TBResultado.Columns.Add("estado", GetType(System.String))
        TBResultado.Columns.Add("cantidad_sc", GetType(System.Int32))
        TBResultado.Columns.Add("cantidad_estado", GetType(System.Int32))

        TBResultado.AcceptChanges()

        actualizar()
    End Sub

    Public Sub nuevo()

        Dim n As New Liquidaciones
        n.ShowDialog()

        ' The dialog signals a saved change by setting Tag to "1", and any other value skips the
        ' reload.
        If n.Tag = "1" Then
            actualizar()
        End If
        n.Dispose()

    End Sub

    Public Sub editar()

        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim x As New CriteriosExteriorEdit
                x.Id = CInt(gvPrincipal.GetFocusedRowCellValue(""))
                x.ShowDialog()
                If x.Tag = "1" Then
                    actualizar()
                End If
                x.Dispose()
            End If
        End If

    End Sub

    Public Sub exportar()
        ' Appending the suffix gives a name ending in .xls, so Process.Start opens the export with
        ' the spreadsheet program associated with that extension.
        Dim temporal As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(temporal)
    End Sub

    Public Sub auditoria()

        If gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA") <> Nothing Then
            Dim vg As New Ver_Auditoria
            vg.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA"))
            vg.ShowDialog()
            vg.Dispose()
        End If

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub


    Public Sub actualizar()

        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        ' Clone copies the columns but not the rows, so each refresh starts empty instead of
        ' appending to the table the grid is still showing.
        TBResultado = TBResultado.Clone()

        hiloDatos.RunWorkerAsync()

    End Sub

    Public Sub actualizar_inicio()
        Try
            Dim fila As DataRow = Nothing
            TB = AnalisisCompras_BL.analisisEstadoSolicitudes(CInt(txtAnio.EditValue))

            ' For example, if TB has columns total_SC and En_espera with one row holding 5 and 3,
            ' the result is ("total_SC", cantidad_sc 5) and ("En espera", cantidad_estado 3). With
            ' several source rows, each column gives one row per source row.
            For Each columna As DataColumn In TB.Columns
                For Each fila_nueva As DataRow In TB.Rows
                    fila = TBResultado.NewRow()
                    ' total_SC keeps its raw name and fills cantidad_sc, while every other column
                    ' fills cantidad_estado, so each result row leaves one of the two count
                    ' columns empty.
                    If columna.ColumnName = "total_SC" Then
                        fila("estado") = columna.ColumnName
                        fila("cantidad_sc") = fila_nueva(columna.ColumnName)
                    Else
                        fila("estado") = columna.ColumnName.Replace("_", " ")
                        fila("cantidad_estado") = fila_nueva(columna.ColumnName)
                    End If
                    TBResultado.Rows.Add(fila)
                Next
            Next

            TBResultado.AcceptChanges()

        Catch ex As Exception
            ' The error is only stored here because this runs on the worker thread, and
            ' actualizar_fin shows it on the UI thread.
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread once the worker ends, whether or not loading failed.
    ''' </summary>
    Public Sub actualizar_fin()

        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' In VB, Nothing compares equal to "", so the unset initial value counts as no error.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so the next refresh does not show a stale error.
            msg_error = ""
        Else

            ' On error this is skipped, so the grid keeps its previous data source.
            gcPrincipal.DataSource = TBResultado
            gvPrincipal.BestFitColumns()

        End If

    End Sub

#Region "BOTONES - EVENTOS"

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

#End Region

#Region "EVENTOS"

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs)
        editar()
    End Sub


#End Region


End Class
