' Loads attendance records for a date range on a background thread and shows them in a grid, with
' export to Excel. Inicio sets default dates and grid colours on load. Actualizar locks the
' buttons and starts the worker, whose DoWork runs Actualizar_Inicio off the UI thread.
' RunWorkerCompleted then calls Actualizar_Fin on the UI thread. The fields TB and Msje_Error
' carry the result or the error message between these two steps, so only one query may run at a
' time.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Public Class AnalisisAsistencia


    Private TB As New DataTable
    Private Msje_Error As String

    Private Sub RegAsistencias_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' While a query runs, only a Yes answer requests cancellation and lets the form close; No
        ' or Cancel keeps it open.
        If Me.BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub RegAsistencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

#Region "Procedimientos de Form"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub


    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
#End Region

#Region "Procedimientos de Prosessos de Datos"
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form has closed, so disposed controls are not touched.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Actualizar_Fin()
    End Sub
#End Region

#Region "Procedimientos de Tablas"
    Public Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            ' The default range runs from the first of the current month to now, e.g. 1 March to
            ' 17 March on 17 March.
            deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now
            ValidaUsuario()

            ' A row with codigo_estado '01' must exist, or row(0) throws and the alert below is
            ' shown. The stored id_color is an ARGB integer, and the grid needs at least two
            ' format conditions.
            Dim row() As DataRow = General.TB_Estados.Select("codigo_estado='01'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(row(0)("id_color")))

            Dim row2() As DataRow = General.TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(row2(0)("id_color")))

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region
#Region "Procedimientos de Tablas"
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Public Sub Actualizar()
        ' A second run is refused because TB and Msje_Error are shared with the running query.
        If Me.BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' The progress item and disabled buttons are restored in Actualizar_Fin.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnActualizar.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub Actualizar_Inicio()
        ' Cleared so an earlier failure is not reported again.
        Msje_Error = ""
        Try
            '----------------extract records-----------------
            Dim sec As String = String.Empty
            ' DoWork runs off the UI thread, so the editor values are read through Invoke.
            Dim fechaInicio As Object = Me.Invoke(New Func(Of Object)(Function() deFechaInicio.EditValue))
            Dim fechaFin As Object = Me.Invoke(New Func(Of Object)(Function() deFechaFin.EditValue))
            ' Only the first eight characters of each Definiciones.MiFecha result are kept. The
            ' clause starts with " and " so it can be appended to the business-layer query.
            sec = " and DC.FECHA BETWEEN '" & Definiciones.MiFecha(CDate(fechaInicio)).Substring(0, 8) & "'  and '" & Definiciones.MiFecha(CDate(fechaFin)).Substring(0, 8) & "'"
            TB = Persona_BL.listaRegAsistenciaSedeCentral(sec)
            '----------------extract records-----------------
        Catch ex As Exception
            ' Exceptions are not shown here; the message is kept for Actualizar_Fin on the UI
            ' thread.
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnNuevo.Enabled = True
        btnActualizar.Enabled = True
        ' On error the grid keeps its previous data source.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
        End If
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates a unique empty file, and the added suffix names a new file
        ' beside it.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName & "_RegAsistencia.xlsx"
        Dim xlsx As New DevExpress.XtraPrinting.XlsxExportOptionsEx With {.ExportType = DevExpress.Export.ExportType.WYSIWYG}
        ' The grid is exported only when the first tab page is selected.
        If XtraTabControl1.SelectedTabPageIndex = 0 Then GridView1.ExportToXlsx(Archivo)


        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file in the program associated with .xlsx.
        System.Diagnostics.Process.Start(Archivo)
    End Sub

#End Region

    Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

    End Sub
End Class
