' Lists closed imports between two dates in a grid, and loads the data on the hiloDatos background
' worker so the form stays responsive. actualizar copies the date texts, disables the inputs and
' starts the worker. The worker runs actualizar_inicio, which fills TB or stores the exception
' message in msg_error. When it finishes, actualizar_fin runs on the UI thread and either reports
' the error or binds TB to the grid. TB, msg_error and the two date texts are the state passed
' between the UI thread and the worker.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class ReporteImportaciones

#Region "variables"
    ''' <summary>
    ''' Replaced on each successful load and bound to the grid in actualizar_fin; a failed load
    ''' leaves the previous table in place.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set by the worker on failure and cleared after it is shown, so the next load is not treated
    ''' as failed.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.Importaciones_BL
    ''' <summary>
    ''' Copies of the date editors' text taken on the UI thread, so the worker never reads controls.
    ''' </summary>
    Dim fechaInicioTexto As String
    Dim fechaFinTexto As String

#End Region

#Region "Funciones y Sub"


    Sub inicio()
        ' The default range runs from January 1 of the current year to today.
        deFechaInicio.EditValue = (New Date(Now.Year, 1, 1))
        deFechaFin.EditValue = (New Date(Now.Year, Now.Month, Now.Day))
    End Sub


    Sub nuevo()
        Dim obj As New Liquidaciones()
        obj.ShowDialog()
        ' The grid is reloaded only when the dialog sets its Tag to "1".
        If obj.Tag = "1" Then
            actualizar()
        End If
        obj.Dispose()
    End Sub

    Sub editar()
        ' This check makes a double-click on the grid follow the same visibility rule as the edit
        ' button.
        If btnEditar.Visibility = BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim obj As New CriteriosExteriorEdit
                obj.Id = CInt(gvPrincipal.GetFocusedRowCellValue(""))
                obj.ShowDialog()
                If obj.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub

    Sub exportar()
        ' The GUID prefix gives each export a unique name, so repeated exports never overwrite
        ' each other.
        Dim filename As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & "_ImportacionesCerradas.xlsx")
        gvPrincipal.ExportToXlsx(filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program Windows associates with .xlsx.
        Process.Start(filename)
    End Sub

    Sub auditoria()
        ' The audit view needs a focused row that has an idauditoria value; otherwise an alert is
        ' shown.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria")))
        Else
            AlertControl1.Show(Me,
                               "Debe selecionar un registro.",
                               "",
                               My.Resources.problema)
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' Disabling the controls before RunWorkerAsync keeps the user from starting a second load
        ' while the worker is busy, which would throw.
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        fechaInicioTexto = deFechaInicio.Text
        fechaFinTexto = deFechaFin.Text
        hiloDatos.RunWorkerAsync()
    End Sub


    ''' <summary>
    ''' Enables or disables the editors and buttons in GroupControl1 and the large bar buttons with
    ''' no tag text; bar items that carry a tag keep their state.
    ''' </summary>
    Sub bloqueaBotones(sw As Boolean)
        For Each obj In GroupControl1.Controls
            If TypeOf obj Is LookUpEdit Or
            TypeOf obj Is SimpleButton Or
            TypeOf obj Is DateEdit Or
            TypeOf obj Is SpinEdit Or
            TypeOf obj Is TextEdit Then
                obj.enabled = sw
            End If
            If TypeOf obj Is UC_Buscador_Nuevo Then
                obj.enabled = sw
            End If
        Next
        For Each Item In BarManager1.Items
            If TypeOf Item Is BarLargeButtonItem Then
                If Item.tag = "" Then
                    Item.enabled = sw
                End If
            End If
        Next
    End Sub

    Sub actualizar_inicio()
        ' Runs on the worker thread, so every exception is caught and stored instead of touching
        ' the UI.
        Try
            TB = BL.traerImportacionesCerradas(fechaInicioTexto, fechaFinTexto)

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Sub actualizar_fin()
        ' Controls are re-enabled before the error check, so the form stays usable after a failed
        ' load.
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            AlertControl1.Show(Me,
                               "Error",
                               "Se esta procesando una consulta previa, primero debe cancelarla",
                               msg_error,
                               My.Resources.problema)
            msg_error = ""
            ' On error the grid keeps its previous data.
            Exit Sub
        End If

        gcPrincipal.DataSource = TB
        Dim Col As GridColumn
        For Each Col In gvPrincipal.Columns
            If Col.FieldName = "Cantidad" Then
                Col.DisplayFormat.FormatType = FormatType.Numeric
                ' For example, 1234.5 is shown as 1234.50 and 0.5 as .50.
                Col.DisplayFormat.FormatString = "#.00"
            End If
        Next

        ' Column widths are fitted after binding, so they match the new rows.
        gvPrincipal.BestFitColumns()
    End Sub


#End Region

#Region "Eventos"
    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAnular.ItemClick

    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminar.ItemClick

    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()

    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub


    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, _
       ByVal e As System.ComponentModel.DoWorkEventArgs) _
       Handles hiloDatos.DoWork
        ' Runs on a thread-pool thread.
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object,
           ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted

        ' Raised on the UI thread when the worker was started from it, so grid access here is
        ' allowed.
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub


    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
#End Region

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        ' A double-click on the grid goes through editar, including its visibility check.
        editar()
    End Sub
End Class
