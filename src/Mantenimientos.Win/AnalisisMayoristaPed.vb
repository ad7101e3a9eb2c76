' Shows wholesale order analysis in a pivot grid for a date range, optionally narrowed to one
' seller and one zone, and lets the user save, list and reload pivot layouts as stored templates.
' The Load event calls inicio, which sets default dates, builds the template links and fills both
' lookups with an extra "all" row. A refresh disables the inputs and starts hiloDatos. The worker
' runs actualizar_inicio, which reads the editors on the UI thread and fills TB or msg_error.
' Completion runs actualizar_fin, which re-enables the inputs and either reports msg_error or
' binds TB, so these two fields carry the result between threads.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Public Class AnalisisMayoristaPed
    Dim TB As New DataTable
    ''' <summary>
    ''' Set only when the background query fails; actualizar_fin treats a non-empty value as failure
    ''' and clears it afterwards.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.Pedidos_BL
    Dim BLPlantillas As New TelviZo.BusinessLogic.PlantillaERP_BL

    ''' <summary>
    ''' SQL condition fragment, rebuilt on every refresh; each piece starts with " and " so the
    ''' business layer can append it after its own conditions.
    ''' </summary>
    Dim filtro As String = ""
    Dim TBVendedor As New DataTable
    Dim TBZona As New DataTable
    Dim filaVendedor As DataRow
    Dim filaZona As DataRow

    Public Sub inicio()
        ' Defaults to the range from the first day of the current month through today.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        CargaPlantillas()

        TBVendedor = BL.listarTodosVendedoresMayorista()
        TBZona = TelviZo.BusinessLogic.Zonas_Comercial_BL.Listar_Todos("")
        ' Adds an id 99999 row as the "all" choice; the filter in actualizar_inicio recognises it
        ' by its caption, so these captions must match the texts checked there.
        filaVendedor = TBVendedor.NewRow
        filaVendedor(0) = 99999
        filaVendedor(1) = "TODOS VENDEDORES MAYORISTAS"
        TBVendedor.Rows.Add(filaVendedor)
        filaZona = TBZona.NewRow
        filaZona(0) = 99999
        filaZona(1) = "TODAS LAS ZONAS"
        TBZona.Rows.Add(filaZona)
        cbVendedor.Properties.DataSource = TBVendedor
        cbZona.Properties.DataSource = TBZona
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates a temp file, and the appended suffix gives a new path, so the
        ' export writes to a separate file with an .xlsx extension that Process.Start can open in
        ' the associated application.
        Dim filename As String = My.Computer.FileSystem.GetTempFileName() & "_AnalisisMayorista.xlsx"
        Dim options = New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        PivotGridControl1.ExportToXlsx(filename, options)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(filename)
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        beProgreso.Visibility = Windows.Forms.FormWindowState.Normal
        bloqueaBotones(False)

        ' RunWorkerAsync throws if the worker is already busy; disabling the buttons first keeps a
        ' second refresh from starting one.
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        ' Uses late binding on Object to set enabled, so it works for any listed editor type
        ' inside GroupControl1.
        For Each ctrl As Object In GroupControl1.Controls
            If TypeOf (ctrl) Is DevExpress.XtraEditors.LookUpEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.SimpleButton Or TypeOf (ctrl) Is DevExpress.XtraEditors.DateEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.SpinEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.TextEdit Then
                ctrl.enabled = sw
            End If

            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next
        For Each Boton As Object In BarManager1.Items
            If TypeOf (Boton) Is DevExpress.XtraBars.BarLargeButtonItem Then

                ' Only large bar buttons with an empty Tag are toggled; giving a button any Tag
                ' keeps it out of this enable/disable cycle.
                If Boton.tag = "" Then
                    Boton.enabled = sw
                End If

            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            Dim fechaInicio As Object = Nothing
            Dim fechaFin As Object = Nothing
            ' The editors belong to the UI thread, so they are read there.
            Me.Invoke(New Windows.Forms.MethodInvoker(Sub()
            filtro = ""
            ' The And here does not short-circuit, so both sides are always evaluated. For a
            ' seller with id 15 the filter becomes " and b.idvendedor = 15 "; CLng makes sure only
            ' a number is inserted.
            If cbVendedor.EditValue <> Nothing And cbVendedor.Text <> "TODOS VENDEDORES MAYORISTAS" Then
                filtro = filtro & " and b.idvendedor = " & CLng(cbVendedor.EditValue) & " "
            End If
            If cbZona.EditValue <> Nothing And cbZona.Text <> "TODAS LAS ZONAS" Then
                filtro = filtro & " and f.idzona = " & CLng(cbZona.EditValue) & " "
            End If
            fechaInicio = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
                                                      End Sub))
            ' Runs on the worker thread; if it throws, TB keeps the previous result and only
            ' msg_error is set.
            TB = BL.VerReporteMayoristaPed(fechaInicio, fechaFin, filtro)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' The alert's fixed text does not change, and the actual exception message is passed as
        ' the alert's extra text.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            Dim fila As DataRow
            For Each fila In TB.Rows
                ' Builds the display value for the ubigeo column from the code and the district,
                ' for example code "A1" and district "Centro" give "A1 - Centro"; the query result
                ' must contain all three columns.
                fila("ubigeo") = fila("codigo_ubigeo") & " - " & fila("distrito")
            Next

            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()


        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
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

    Private Sub btnVerReporteMayorista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerReporteMayorista.ItemClick
        Dim fr As New ReporteMayorista
        fr.ShowDialog()
    End Sub

    Public Sub CargaPlantillas()
        Dim TBPlantilla As New DataTable
        Dim btn As DevExpress.XtraNavBar.NavBarItem

        Try

            ' Clears the existing links so that reloading after a save or an edit does not
            ' duplicate them.
            NavLista2.ItemLinks.Clear()
            TBPlantilla = BLPlantillas.Lista(eTipoConsulta.PivotGridControlAnalisisMayorista, True)

            ' Runs from 1 to the row count and reads row i-1, so the items are named navVista_1,
            ' navVista_2 and so on; Tag holds idplantilla, which Mensajebtn reads back.
            For i As Integer = 1 To TBPlantilla.Rows.Count
                btn = New DevExpress.XtraNavBar.NavBarItem
                btn.Caption = " - " & TBPlantilla.Rows(i - 1)("plantilla")
                btn.Tag = TBPlantilla.Rows(i - 1)("idplantilla")
                btn.Name = "navVista_" & i
                AddHandler btn.LinkClicked, AddressOf Mensajebtn
                NavLista2.ItemLinks.Add(btn)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub GuardaPlantilla()
        Dim Plantilla As New TelviZo.BusinessEntities.PlantillaERP_BE
        Dim edit As PlantillaXML_Edit
        Dim rutatemp As String

        Try
            Plantilla.IDPlantilla = 0 'id a cero agrega
            Plantilla.IDTipo = eTipoConsulta.PivotGridControlAnalisisMayorista
            edit = New PlantillaXML_Edit
            edit.BEPlantillaXML = Plantilla
            If edit.ShowDialog() = Windows.Forms.DialogResult.OK Then
                rutatemp = My.Computer.FileSystem.GetTempFileName() + ".xml"
                PivotGridControl1.SaveLayoutToXml(rutatemp)
                ' The whole layout XML is stored as text in the template entity.
                Plantilla.Archivo = IO.File.ReadAllText(rutatemp)
                IO.File.Delete(rutatemp)
                IO.File.Delete(rutatemp.Substring(0, rutatemp.Length - 4))
                If BLPlantillas.Agregar(Plantilla) = True Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' Reloads the links so the new template appears at once.
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub AnalisisMayorista_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()

    End Sub

    Public Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Dim IDPlantilla As Integer

        Try
            ' The Tag was set to idplantilla in CargaPlantillas; a non-numeric Tag ends in the
            ' catch below.
            IDPlantilla = CType(CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag, Integer)
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(IDPlantilla))
            PivotGridControl1.RefreshData()
            ' The form title takes the link caption, including its leading " - ".
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    ''' <summary>
    ''' Both branches leave totals for single values off; only row totals and row grand totals
    ''' follow the check box.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            PivotGridControl1.OptionsView.ShowRowTotals = True
            PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            PivotGridControl1.OptionsView.ShowRowTotals = False
            PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        End If
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim fr As New PlantillaXML_Lista
        fr.VerTodos = True
        fr.IDTipo = eTipoConsulta.PivotGridControlAnalisisMayorista
        ' The links are rebuilt only when the list dialog returns OK, since only then may the
        ' templates have changed.
        If fr.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub
End Class
