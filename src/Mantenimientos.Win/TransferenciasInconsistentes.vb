' Lists transfers for a chosen year and month range, fetching the data on a background worker so
' the form stays responsive. Load calls inicio, which fills both month lookups and starts a first
' query through actualizar. The worker's DoWork runs actualizar_inicio, which stores either the
' result table in TB or the exception text in msg_error. RunWorkerCompleted then runs
' actualizar_fin on the UI thread, which re-enables the controls and either shows the error or
' binds TB to the grid.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class TransferenciasInconsistentes

    Private TB As New DataTable, msg_error As String
    Private TBMeses As New DataTable
    Private BL As New AuditoriaInventarios_BL

    Public Sub inicio()

        txtAnio.EditValue = Now.Year
        TBMeses = New DataTable()

        Dim row As DataRow

        ' Each value of the eMeses enum becomes one row, with its number as idmes and its
        ' upper-cased name as mes.
        Dim colores = System.Enum.GetValues(GetType(Definiciones.eMeses))

        TBMeses.Columns.Add("idmes", GetType(Integer))
        TBMeses.Columns.Add("mes", GetType(String))

        TBMeses.AcceptChanges()

        For Each n As Object In colores

            row = TBMeses.NewRow()
            row("mes") = n.ToString().ToUpper()
            row("idmes") = n
            TBMeses.Rows.Add(row)

        Next
        TBMeses.AcceptChanges()
        ' Both lookups share one table, so the two lists always offer the same months.
        cboDesde.Properties.DataSource = TBMeses
        cboHasta.Properties.DataSource = TBMeses

        ' Index 0 selects the first enum value in both boxes, so the first query covers a single
        ' month.
        cboDesde.ItemIndex = 0
        cboHasta.ItemIndex = 0

        actualizar()

    End Sub

    Public Sub nuevo()

        Dim frm As New Liquidaciones

        frm.ShowDialog()

        ' The dialog sets Tag to "1" to report a change, and the grid is reloaded only in that
        ' case.
        If frm.Tag = "1" Then

            actualizar()

        End If

    End Sub

    Public Sub exportar()

        Dim file_name As String

        ' The suffix is added to the unique temp name so Excel recognises the extension, and
        ' Process.Start then opens the file with its associated program.
        file_name = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(file_name)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(file_name)

    End Sub

    Public Sub auditoria()

        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then

            Util.Auditoria(CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria")))

        Else

            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)

        End If

    End Sub

    Public Sub salir()

        Me.Close()

    End Sub

    Public Sub actualizar()

        ' RunWorkerAsync throws if the worker is still running, so a second request is refused
        ' here instead.
        If hiloDatos.IsBusy = True Then

            AlertControl1.Show(Me, "Denegado", "Espere a que termine el proceso actual.", My.Resources.warning)

        Else

            btnBuscar.Enabled = False
            btnActualizar.Enabled = False
            beProgreso.Visibility = BarItemVisibility.Always

            bloqueaBotones(False)

            hiloDatos.RunWorkerAsync()

        End If

    End Sub
    Public Sub actualizar_inicio()

        Try

            ' On failure TB keeps its previous table and only msg_error is set, leaving
            ' actualizar_fin to decide what to show.
            TB = BL.transferenciasInconsistentes(CInt(txtAnio.EditValue), CInt(cboDesde.EditValue), CInt(cboHasta.EditValue))

        Catch ex As Exception

            msg_error = ex.Message

        End Try

    End Sub
    Public Sub actualizar_fin()

        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = BarItemVisibility.Never

        bloqueaBotones(True)

        ' msg_error starts as Nothing, which VB treats as equal to "", so a run without an
        ' exception goes straight to binding.
        If msg_error <> "" Then

            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' The message is cleared so that the next successful run is not reported as an error.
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

    Public Sub bloqueaBotones(ByVal sw As Boolean)

        ' Only direct children of GroupControl1 are toggled, and nested controls are left as they
        ' are.
        For Each cnt In GroupControl1.Controls

            If TypeOf (cnt) Is DevExpress.XtraEditors.LookUpEdit _
            Or TypeOf (cnt) Is DevExpress.XtraEditors.SimpleButton _
            Or TypeOf (cnt) Is DevExpress.XtraEditors.DateEdit _
            Or TypeOf (cnt) Is DevExpress.XtraEditors.SpinEdit _
            Or TypeOf (cnt) Is DevExpress.XtraEditors.TextEdit Then

                cnt.enabled = sw

            End If

            If TypeOf (cnt) Is UC_Buscador_Nuevo Then

                cnt.enabled = sw

            End If

        Next

        For Each btn In BarManager1.Items

            If TypeOf (btn) Is DevExpress.XtraBars.BarLargeButtonItem Then

                ' Bar buttons with a non-empty Tag are skipped, so they keep their enabled state
                ' while a query runs.
                If btn.tag = "" Then

                    btn.enabled = sw

                End If

            End If

        Next

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

End Class
