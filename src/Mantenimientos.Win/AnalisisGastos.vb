' Loads expense records for a chosen date range into a pivot grid on a background worker, and
' manages saved pivot layouts of type 5000. actualizar copies the dates into fields and starts the
' worker; DoWork runs hilo_inicio, which fills TB or msje_error, and RunWorkerCompleted runs
' hilo_fin on the UI thread to re-enable the buttons and bind the result. CargaPlantillas rebuilds
' the list of saved layouts at load time, after the list dialog returns OK and after a successful
' save. Each list item keeps its template id in Tag, and Mensajebtn uses that id to restore the
' layout.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class AnalisisGastos
    ''' <summary>
    ''' Copied from the date editors on the UI thread so the worker reads plain fields instead of
    ''' controls.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    ''' <summary>
    ''' An empty string means the last query succeeded; the worker writes it and hilo_fin reads it.
    ''' </summary>
    Dim msje_error As String
    Dim TB As DataTable
    Dim BLPlantillas As PlantillaERP_BL = New PlantillaERP_BL


    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Sub actualizar()

        ' RunWorkerAsync throws if the worker is already running, so a second request is refused
        ' here.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Both refresh buttons stay disabled and the progress item stays visible until hilo_fin
        ' resets them.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False

        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Sub hilo_inicio()
        ' Cleared first so an error from an earlier run cannot hide a later success.
        msje_error = ""

        Try

            ' Runs on the worker thread, so it only fills fields and touches no controls.
            TB = Incidentes_BL.Listar_Todos_Gastos(fechaIni, fechaFin)

        Catch ex As Exception
            msje_error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so it may update controls.
    ''' </summary>
    Sub hilo_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True

        ' When there is an error, the grid keeps its previous data source.
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            Exit Sub
        End If

        PivotGridControl1.DataSource = TB

    End Sub

    Sub inicio()
        ' The default range runs from the first day of the current month up to now; on the 17th,
        ' it covers the 1st through the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()
        CargaPlantillas()
    End Sub

    Private Sub AnalisisCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Sub exportar()
        ' The appended suffix makes a new path ending in .xls, so Process.Start opens it with the
        ' program associated with that extension.
        Dim temp As String =
            My.Computer.FileSystem.GetTempFileName() + "_Analisis de Compras.xls"

        Dim opts As DevExpress.XtraPrinting.XlsExportOptionsEx = New DevExpress.XtraPrinting.XlsExportOptionsEx()
        ' WYSIWYG export keeps the grid's visible layout, totals and grouping.
        opts.ExportType = DevExpress.Export.ExportType.WYSIWYG

        PivotGridControl1.ExportToXls(temp, opts)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(temp)

    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim frm As PlantillaXML_Lista = New PlantillaXML_Lista
        frm.VerTodos = True
        ' This is the same type id used in CargaPlantillas and GuardaPlantilla, so the dialog
        ' works on the same set of layouts.
        frm.IDTipo = 5000
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If

    End Sub

    Sub CargaPlantillas()
        Dim TBConsulta As DataTable = New DataTable
        Try
            ' Clearing first keeps repeated reloads from duplicating items.
            navLista2.ItemLinks.Clear()
            TBConsulta = BLPlantillas.Lista(CType(5000, Definiciones.eTipoConsulta), True)
            Dim NavBarItem3 As DevExpress.XtraNavBar.NavBarItem

            ' The loop is 1-based, so each row is read at pos - 1 while names run navVista_1 to
            ' navVista_n; the third row becomes navVista_3.
            For pos As Integer = 1 To TBConsulta.Rows.Count
                NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem
                NavBarItem3.Caption = " - " & TBConsulta.Rows(pos - 1).Item("plantilla")
                ' Mensajebtn reads this id back to fetch the layout.
                NavBarItem3.Tag = TBConsulta.Rows(pos - 1).Item("idplantilla")
                NavBarItem3.Name = "navVista_" & pos
                AddHandler NavBarItem3.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(NavBarItem3)
            Next
        Catch ex As Exception

            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            ' The Tag object is converted implicitly to Integer.
            Dim idPlantilla As Integer = CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idPlantilla))
            PivotGridControl1.RefreshData()
            ' The caption keeps its " - " prefix, so the window title starts with it.
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub GuardaPlantilla()

        Dim BE As PlantillaERP_BE = New PlantillaERP_BE
        Try
            BE.IDPlantilla = 0
            BE.IDTipo = 5000

            Dim F As New PlantillaXML_Edit()
            ' BE is handed to the edit dialog before the layout is captured, so whatever the
            ' dialog sets on it reaches Agregar together with Archivo.
            F.BEPlantillaXML = BE

            If F.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The layout is written to a temporary XML file and then read back, because
                ' Archivo stores the layout as text.
                Dim Archivo As String = My.Computer.FileSystem.GetTempFileName + ".xml"

                PivotGridControl1.SaveLayoutToXml(Archivo)

                BE.Archivo = System.IO.File.ReadAllText(Archivo)

                If BLPlantillas.Agregar(BE) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' Only the row totals follow the checkbox; ShowTotalsForSingleValues stays False either
        ' way.
        If CheckEdit1.Checked Then
            PivotGridControl1.OptionsView.ShowRowTotals = True
            PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            PivotGridControl1.OptionsView.ShowRowTotals = False
            PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        End If
        PivotGridControl1.Refresh()
    End Sub
End Class
