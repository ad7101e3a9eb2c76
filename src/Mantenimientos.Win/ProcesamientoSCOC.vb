' Shows the result of a date-range query in a grid, with two day-count columns added, and lets the
' user refresh, export to Excel, or open an audit record. Loading the form sets the dates and
' starts a refresh. The refresh disables the controls and runs the query on the hiloDatos
' background worker. When the worker completes, the controls are re-enabled and either the grid is
' bound or an alert is shown. TB and msg_error carry the worker's result to that completion step.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class ProcesamientoSCOC
    ''' <summary>
    ''' Replaced on each refresh; the grid is bound to it only after a run that finished without
    ''' error.
    ''' </summary>
    Dim TB As New DataTable   ' muestra la consulta resultado

    ''' <summary>
    ''' An empty value means success. A field that was never set is Nothing, and in VB Nothing
    ''' &lt;&gt; "" is False, so it also counts as success.
    ''' </summary>
    Dim msg_error As String

    Sub inicio()
        ' The default range runs from the first of the current month to today, both at midnight;
        ' on the 17th that is the 1st to the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Sub exportar()

        ' GetTempFileName creates an empty temp file. The added suffix makes a different path, and
        ' the export writes to that path.
        Dim direcTmp As String = My.Computer.FileSystem.GetTempFileName + "_datos" + ".xls"
        gvPrincipal.ExportToXls(direcTmp)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        ' Opens the file with whatever program Windows associates with .xls.
        Process.Start(direcTmp)

    End Sub
    Sub auditoria()
        ' An audit record needs the focused row's idauditoria; without it the user is asked to
        ' pick a row.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria")))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.Resources.problema)
        End If
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub
    Sub bloqueaBotones(sw As Boolean)
        For Each X In GroupControl1.Controls

            If TypeOf X Is LookUpEdit Or TypeOf X Is SimpleButton Or TypeOf X Is DateEdit Or TypeOf X Is SpinEdit Or TypeOf X Is TextEdit Then
                ' X is typed Object, so Enabled is set through late binding.
                X.enabled = sw
            End If

            If TypeOf X Is UC_Buscador_Nuevo Then
                X.enabled = sw
            End If

        Next

        For Each X In BarManager1.Items

            If TypeOf X Is BarLargeButtonItem Then
                ' Items with a non-empty Tag keep their own enabled state and are not locked or
                ' unlocked here.
                If X.tag = "" Then X.enabled = sw
            End If

        Next

    End Sub
    Sub actualizar_inicio()

        Try
            TB = Compra_Orden_BL.procesamientoSCOC(deFechaInicio.EditValue, deFechaFin.EditValue)
            TB.Columns.Add("ratio1", GetType(String))
            TB.Columns.Add("ratio2", GetType(String))

            For Each row As DataRow In TB.Rows
                ' The days are filled only when both approvals exist. Otherwise the two added
                ' columns stay null. Example: SC approved on the 3rd and OC approved on the 10th
                ' gives ratio1 = "7".
                If Not IsDBNull(row("aprobacion_sc")) And Not IsDBNull(row("aprobacion_oc")) Then
                    row("ratio1") = DateDiff(DateInterval.Day, CDate(row("aprobacion_sc")), CDate(row("aprobacion_oc")))
                    ' Counts the days from SC approval to the OC date.
                    row("ratio2") = DateDiff(DateInterval.Day, CDate(row("aprobacion_sc")), CDate(row("fecha_oc")))
                End If

            Next

        Catch ex As Exception
            ' The error is kept for the completion step rather than thrown on the worker thread.
            msg_error = ex.Message
        End Try

    End Sub
    Sub actualizar_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            ' Cleared so the next refresh starts as success. The grid keeps its previous data.
            msg_error = ""

        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub


    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        ' Runs on the worker thread.
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        ' Runs after the query finishes, so the controls are unlocked only then.
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()

    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

End Class
