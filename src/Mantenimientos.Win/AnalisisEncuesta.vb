' Loads survey results for a date range and an optional branch into a pivot grid, exports the grid
' to Excel, and saves or restores pivot layouts as stored templates. Loading the form sets the
' default range, fills the template links and fills the branch list. A search runs on
' BackgroundWorker1: hilo_inicio fills TB and msg_error during DoWork, and hilo_fin runs on
' completion to re-enable the controls, report any error and bind TB. Under the Unimed credential,
' hilo_fin first adds cajas and botellas columns. Each template link keeps its template id in Tag,
' and clicking it applies the stored layout.
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Export

Public Class AnalisisEncuesta
    Dim fechaIni As Date, fechaFin As Date
    ''' <summary>
    ''' TB is replaced by every search and stays bound to the grid. TBPresentaciones is overwritten
    ''' for each row in hilo_fin.
    ''' </summary>
    Dim TB As New DataTable, TBPresentaciones As New DataTable, TB_Linea As New DataTable
    ''' <summary>
    ''' hilo_inicio sets this when the query fails, and hilo_fin reads it and resets it. In Visual
    ''' Basic a Nothing string compares equal to "", so an unset value counts as no error.
    ''' </summary>
    Dim msg_error As String
    Dim BLPlantillas As New PlantillaERP_BL
    ''' <summary>
    ''' Exportar reads this to choose between the configured .xls folder and a temporary .xlsx file.
    ''' </summary>
    Public Property idmodulo As Integer
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub
    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        ' Only grand-total headers are renamed. All other field values keep their default text.
        If e.ValueType = PivotGridValueType.GrandTotal Then e.DisplayText = "Total"
    End Sub
    Public Sub CargarDatos()
        ' The default range runs from the first day of the current month to the current moment. On
        ' the 15th, for example, it covers the 1st through the current time on the 15th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        personaliza()
        CargaPlantillas()
        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CB(False)
    End Sub
    Public Sub personaliza()
    End Sub

    Public Sub Buscar()
        ' Both search buttons are disabled until hilo_fin runs. Calling RunWorkerAsync while the
        ' worker is still busy throws InvalidOperationException.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub hilo_inicio()
        Try
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            ' An empty string is sent when no branch is selected.
            Dim strIDSucursal As String = ""
            If cboSucursal.EditValue <> "" Then
                strIDSucursal = strIDSucursal & cboSucursal.EditValue
            End If

            TB = Encuesta_BL.Listar_Analisis_Encuesta(fechaIni, fechaFin, strIDSucursal)

        Catch ex As Exception
            ' The exception is stored, not rethrown, so the completion event gets no error from
            ' it. hilo_fin shows the message instead.
            msg_error = ex.Message

        End Try
    End Sub
    Public Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True


        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
            ' Returning here skips the binding, so the grid keeps the data from the previous
            ' successful search.
            Return
        End If

        If General.CredencialSistema = General.eCredencial.Unimed Then
            TB.Columns.Add("cajas", GetType(Integer))
            TB.Columns.Add("botellas", GetType(Integer))
            For Each dr As DataRow In TB.Rows
                Dim cajas As Decimal = 0, botellas As Decimal = 0
                ' Rows with unit code "04" are already counted in boxes. Their cantidad is copied
                ' to cajas, and botellas is set to 0.
                If dr("codigo_unimed") <> "04" Then
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))

                    ' When a unit has no presentations, cajas and botellas stay DBNull, because
                    ' the new columns have no default value.
                    If TBPresentaciones.Rows.Count > 0 Then
                        ' Only non-default presentations count, and cajas and botellas both take
                        ' the last one. For example,
                        ' cantidad 30 with factor 12 gives 2.5, which Fix cuts to 2 cajas, and 30
                        ' Mod 12 leaves 6 botellas.
                        For Each dr_pre As DataRow In TBPresentaciones.Rows
                            If dr_pre("flag_predeterminado") <> "S" Then
                                cajas = (dr("cantidad") / dr_pre("factor_alm_multiplica_por"))
                                botellas = (dr("cantidad") Mod dr_pre("factor_alm_multiplica_por"))
                            End If
                        Next
                        dr("cajas") = Fix(cajas)
                        dr("botellas") = botellas
                    End If
                Else
                    dr("cajas") = dr("cantidad")
                    dr("botellas") = 0
                End If

            Next
            ' Accepting the changes commits the computed values, so the rows are not left in the
            ' Modified state.
            TB.AcceptChanges()
        End If


        PivotGridControl1.DataSource = TB
        PivotGridControl1.BestFit()
    End Sub
    Public Sub Exportar()
        Dim nombreArchivo As String
        Dim xO1 As New XlsExportOptionsEx, xO2 As New XlsxExportOptionsEx
        xO1.ExportType = DevExpress.Export.ExportType.WYSIWYG
        xO2.ExportType = DevExpress.Export.ExportType.WYSIWYG

        ' The folder setting and the file name are joined with no separator, so ruta_xls must end
        ' in one. The timestamp in the name is to the second, which keeps files from one day
        ' apart.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            nombreArchivo = "AnalisisVentas_" + Date.Now.ToString("yyyyMMddHHmmss") + ".xls"
            PivotGridControl1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") + nombreArchivo, xO1)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nombreArchivo), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file. The appended suffix makes a different
            ' path, and the workbook is written to that path and opened with the default program
            ' for .xlsx.
            nombreArchivo = My.Computer.FileSystem.GetTempFileName & "_AnalisisEncuesta.xlsx"
            PivotGridControl1.ExportToXlsx(nombreArchivo, xO2)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(nombreArchivo)
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim frmchild As New PlantillaXML_Lista
        frmchild.VerTodos = True
        frmchild.IDTipo = Definiciones.eTipoConsulta.Encuesta
        ' Templates are reloaded only when the list dialog closes with OK.
        If frmchild.ShowDialog = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub

    Public Sub CargaPlantillas()

        Dim dtplantillas As New DataTable
        Try
            ' The links are cleared first so that reloading after a save or an edit does not
            ' duplicate them.
            navLista2.ItemLinks.Clear()
            dtplantillas = BLPlantillas.Lista(Definiciones.eTipoConsulta.Encuesta, True)
            ' The loop counter starts at 1, so each row is read at i - 1 and the link names run
            ' navVista_1 through navVista_n.
            For i As Integer = 1 To dtplantillas.Rows.Count
                Dim navItem As New DevExpress.XtraNavBar.NavBarItem()
                navItem.Caption = " - " & dtplantillas.Rows.Item(i - 1).Item("plantilla")
                navItem.Tag = dtplantillas.Rows.Item(i - 1).Item("idplantilla")
                navItem.Name = "navVista_" & i
                AddHandler navItem.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(navItem)
            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            ' Tag holds the idplantilla value set in CargaPlantillas, and it is converted to
            ' Integer here.
            Dim idplantilla As Integer = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Tag
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idplantilla))
            PivotGridControl1.RefreshData()
            ' The form title takes the link caption as it is, including the " - " prefix.
            Me.Text = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption()
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " + DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption(), My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub GuardaPlantilla()
        Try
            Dim pe As New PlantillaERP_BE
            ' An id of 0 together with the survey type marks this as a new template for
            ' PlantillaXML_Edit.
            pe.IDPlantilla = 0
            pe.IDTipo = Definiciones.eTipoConsulta.Encuesta
            Dim frmchild As New PlantillaXML_Edit()
            frmchild.BEPlantillaXML = pe
            If frmchild.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The grid writes its layout to a file, so a temp file is used and its text is
                ' read back into Archivo for storage.
                Dim tempFile As String = My.Computer.FileSystem.GetTempFileName() & ".xml"
                PivotGridControl1.SaveLayoutToXml(tempFile)
                pe.Archivo = System.IO.File.ReadAllText(tempFile)
                ' A False result means nothing was added. The links are reloaded only on success,
                ' so the new template appears right away.
                If BLPlantillas.Agregar(pe) Then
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

    Private Sub btnGuardaPlantilla_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

End Class
