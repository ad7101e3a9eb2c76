' Loads a pivot grid of supply-control detail rows in the background, filtered by product code,
' product name or both, and lets the user export the grid to Excel and save or apply named column
' layouts. A search disables both search buttons, shows the progress item and starts the
' BackgroundWorker. The worker builds the filter and fetches the table into TB, or stores the
' exception text in msg_error. The completion handler then either shows that error or binds TB to
' the grid. Saved layouts are listed as navigation items whose Tag carries the template id used to
' restore them.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports System.IO
Imports System.Configuration
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraPivotGrid

Public Class ControlAbastecimientos

    ''' <summary>
    ''' Set by the worker thread and read and cleared in hilo_fin. While it is unset, VB treats it
    ''' as equal to "", so the first search is not reported as an error.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Replaced only when a search succeeds, so after a failed search the grid keeps its previous
    ''' data source.
    ''' </summary>
    Dim TB As New DataTable
    Dim filtro As String
    ' esta propiedad cre cuando se llama al formulario ' no olvidar
    Public Property idmodulo As Integer
    Private BLPlantillas As New PlantillaERP_BL

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Sub actualizar()
        ' Both buttons stay disabled until hilo_fin, so a second RunWorkerAsync cannot start while
        ' the worker is busy.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub hilo_inicio()
        Try
            filtro = ""
            ' With an empty filter text, filtro stays "" and Buscar_Detalle receives no extra
            ' condition.
            If txtFiltro.EditValue <> "" Then
                ' Single quotes are doubled before the value is embedded in the LIKE literal. For
                ' example, O'Brien becomes O''Brien.
                Dim valor As String = Replace(CStr(txtFiltro.EditValue), "'", "''")

                ' Index 0 matches the product code and index 1 matches the product name. Any other
                ' index matches either one. For example, index 2 with "abc" gives " and
                ' (x.codigo_producto like '%abc%' or x.producto like '%abc%') ".
                If rgFiltro.SelectedIndex = 0 Then
                    filtro = filtro & " and x.codigo_producto like '%" & valor & "%' "
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    filtro = filtro & " and x.producto like '%" & valor & "%' "
                Else

                    filtro = filtro & " and (x.codigo_producto like '%" & valor & "%' or x.producto like '%" & valor & "%') "

                End If

            End If

            TB = ControlAbastecimientos_BL.Buscar_Detalle(filtro)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub hilo_fin()
        ' Runs on the UI thread after the worker finishes, so the controls are restored here
        ' whether the search succeeded or failed.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            ' Cleared so that the next search is not reported as failing because of this error.
            msg_error = ""
        Else

            pgcControlAbastecimientos.DataSource = TB
            pgcControlAbastecimientos.Refresh()
            ' BestFit resizes the columns to the newly bound data.
            pgcControlAbastecimientos.BestFit()
        End If
    End Sub


    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Exportar()
        Dim registros As String
        Dim xlsOptions As New XlsExportOptionsEx
        Dim xlsxOptions As New XlsxExportOptionsEx

        xlsOptions.ExportType = DevExpress.Export.ExportType.WYSIWYG
        xlsxOptions.ExportType = DevExpress.Export.ExportType.WYSIWYG

        ' The .xls branch is used only for the POS_Online module when ruta_xls is configured. The
        ' file name is appended directly to ruta_xls, so the setting must end with a path
        ' separator. The name gets a 14-digit yyyyMMddHHmmss timestamp.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            registros = "ControlAbastecimientos_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            pgcControlAbastecimientos.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & registros, xlsOptions)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", registros), "OK", My.Resources.ok)
        Else
            ' In every other case, an .xlsx file with a random temp name is written and then
            ' opened with the shell's default handler for that extension.
            registros = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "_ControlAbastecimientos.xlsx"
            pgcControlAbastecimientos.ExportToXlsx(registros, xlsxOptions)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(registros)
        End If
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim frmplantillas As New PlantillaXML_Lista
        frmplantillas.VerTodos = True
        frmplantillas.IDTipo = eTipoConsulta.ControlAbastecimientos
        ' The list is rebuilt only when the template dialog returns OK.
        If frmplantillas.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CargaPlantillas() 'recargamos
        End If
    End Sub

    Sub CargaPlantillas()
        Dim TB_Plantillas As New DataTable
        Try
            ' Clearing the links first prevents duplicates when the list is rebuilt after a save
            ' or an edit.
            NavLista2.ItemLinks.Clear()
            TB_Plantillas = BLPlantillas.Lista(eTipoConsulta.ControlAbastecimientos, True)
            Dim btn As DevExpress.XtraNavBar.NavBarItem
            ' The loop counts from 1 so that item names run navVista_1, navVista_2 and so on,
            ' while rows are read at i - 1.
            For i As Integer = 1 To TB_Plantillas.Rows.Count
                btn = New DevExpress.XtraNavBar.NavBarItem
                btn.Caption = " - " & TB_Plantillas.Rows(i - 1).Item("plantilla")
                ' Mensajebtn reads this Tag back as the template id.
                btn.Tag = TB_Plantillas.Rows(i - 1).Item("idplantilla")
                btn.Name = "navVista_" & i
                AddHandler btn.LinkClicked, AddressOf Mensajebtn
                NavLista2.ItemLinks.Add(btn)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        ' queremos cargar la distribucion de las columnas, ahora cargare por codigo directamente
        Try
            ' The Tag set in CargaPlantillas is converted to Integer here. The stored layout for
            ' that id is then applied to the grid.
            Dim index As Integer = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Tag
            pgcControlAbastecimientos.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(index))
            pgcControlAbastecimientos.RefreshData()
            ' The form title takes the caption as it is, including the " - " prefix added in
            ' CargaPlantillas.
            Me.Text = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub GuardaPlantilla()
        Dim plantilla As New PlantillaERP_BE
        Try
            ' LAYOUT
            plantilla.IDPlantilla = 0
            plantilla.IDTipo = eTipoConsulta.ControlAbastecimientos
            Dim formPlant As New PlantillaXML_Edit
            formPlant.BEPlantillaXML = plantilla
            If formPlant.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' al fin grabamos
                Dim pathXML As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & ".xml"
                pgcControlAbastecimientos.SaveLayoutToXml(pathXML)
                plantilla.Archivo = File.ReadAllText(pathXML)
                File.Delete(pathXML)
                If BLPlantillas.Agregar(plantilla) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' The list is reloaded so the new template appears and can be clicked right
                    ' away.
                    CargaPlantillas() ' refrescamos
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

    Private Sub ControlAbastecimientos_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only the template list is filled when the form opens. The grid stays empty until the
        ' user runs a search.
        CargaPlantillas()
    End Sub
End Class
