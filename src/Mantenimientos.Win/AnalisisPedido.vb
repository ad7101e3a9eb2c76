' Shows an order analysis in a pivot grid and lets the user export it, print it and save or load
' pivot layouts. Buscar copies the filter editors into fields on the UI thread and starts
' BackgroundWorker1. DoWork runs hilo_inicio, which fills TB off the UI thread. RunWorkerCompleted
' then runs hilo_fin, which adds the Raldera box and bottle columns and binds TB to the grid.
' Worker errors travel back through msg_error rather than as exceptions, and Exportar and Imprimir
' work from the grid and TB left by the last completed search.
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports TelviZo
Public Class AnalisisPedido
    ''' <summary>
    ''' Set on the worker thread from the Object snapshots below; the assignment converts the editor
    ''' value to Date, and any conversion failure is caught in hilo_inicio and reported through
    ''' msg_error.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Snapshots of the filter editors taken by Buscar before the worker starts, so the worker
    ''' thread reads fields instead of touching controls.
    ''' </summary>
    Dim valorFechaIni As Object
    Dim valorFechaFin As Object
    Dim codigoCliente As Object
    Dim zonaSel As Object
    Dim pedidoTipoSel As Object
    ''' <summary>
    ''' Result of the last successful search; on failure it keeps the previous table, and Imprimir
    ''' reads the cajas and botellas columns that hilo_fin adds to it.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    ''' <summary>
    ''' Empty means the last search succeeded; VB string comparison treats the initial Nothing as
    ''' equal to "", so the first run needs no initialisation.
    ''' </summary>
    Dim msg_error As String
    Dim BLPedido As New BusinessLogic.Pedidos_BL
    Dim BLPlantillas As New BusinessLogic.PlantillaERP_BL
    ''' <summary>
    ''' Read only by Exportar to choose between the configured export folder and the temp-folder
    ''' export.
    ''' </summary>
    Public Property idmodulo As Int32
    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub
    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub
    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = "Total"
        End If

    End Sub

#Region "Métodos"
    ''' <summary>
    ''' The default range runs from midnight on the first of the current month up to the current
    ''' date and time. Templates and combo sources load before any search.
    ''' </summary>
    Sub CargarDatos()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()
        CargaPlantillas()
        personaliza()
        Me.cbPedidoTipo.Properties.DataSource = Me.BLPedido.listarTodosTipo
        Me.cbZona.Properties.DataSource = BusinessLogic.Zonas_Comercial_BL.Listar_Todos("")
    End Sub
    Sub personaliza()
        Select Case BusinessEntities.General.CredencialSistema
            Case BusinessEntities.General.eCredencial.Raldera
            Case BusinessEntities.General.eCredencial.Velleria
        End Select
    End Sub
    ''' <summary>
    ''' Both search buttons stay disabled until hilo_fin re-enables them. A second RunWorkerAsync
    ''' call while the worker is still busy would throw.
    ''' </summary>
    Sub Buscar()
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.btnActualizar.Enabled = False
        Me.btnBuscar.Enabled = False
        valorFechaIni = Me.deFechaInicio.EditValue
        valorFechaFin = Me.deFechaFin.EditValue
        codigoCliente = Me.cboClientes.Codigo
        zonaSel = Me.cbZona.EditValue
        pedidoTipoSel = Me.cbPedidoTipo.EditValue
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and catches every exception into msg_error, so RunWorkerCompleted
    ''' never sees an error through its event args.
    ''' </summary>
    Sub hilo_inicio()
        Try
            fechaIni = valorFechaIni
            fechaFin = valorFechaFin
            Me.TB = Me.BLPedido.analisisPedido(fechaIni, fechaFin, codigoCliente, zonaSel, pedidoTipoSel)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs after the worker finishes and restores the progress bar and buttons first. On error the
    ''' grid keeps its previous data source, because TB was not replaced.
    ''' </summary>
    Sub hilo_fin()
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Only for the Raldera credential, each order row gets whole "cajas" and remaining
            ' "botellas" computed from "cantidad". Rows whose presentation list comes back empty
            ' keep both cells DBNull.
            If BusinessEntities.General.CredencialSistema = BusinessEntities.General.eCredencial.Raldera Then
                TB.Columns.Add("cajas", GetType(Int32))
                TB.Columns.Add("botellas", GetType(Int32))
                For Each drPedido As DataRow In TB.Rows
                    Dim cajas As Decimal = 0.0
                    Dim botellas As Decimal = 0.0
                    ' A codigo_unimed of "04" skips the presentation lookup and counts the whole
                    ' cantidad as cajas with 0 botellas.
                    If drPedido("codigo_unimed") <> "04" Then
                        Me.TBPresentaciones = BusinessLogic.Unidad_Medida_BL.ListaDetalles(drPedido("codigo_unimed"))
                        If Me.TBPresentaciones.Rows.Count > 0 Then
                            For Each drpre As DataRow In Me.TBPresentaciones.Rows
                                ' Presentations flagged "S" are skipped. If every presentation is
                                ' flagged, cajas and botellas stay 0, so the row shows 0 and 0
                                ' rather than DBNull.
                                If drpre("flag_predeterminado") <> "S" Then
                                    ' For example, cantidad 25 with factor 12 gives cajas 25/12 =
                                    ' 2.08, shown as 2 after Fix, and botellas 25 Mod 12 = 1.
                                    ' Cajas and botellas both come from the last non-default
                                    ' presentation.
                                    cajas = (drPedido("cantidad") / drpre("factor_alm_multiplica_por"))
                                    botellas = (drPedido("cantidad") Mod drpre("factor_alm_multiplica_por"))
                                End If
                            Next
                            ' Fix truncates rather than rounds, so cantidad 23 with factor 12
                            ' gives 1.92, stored as 1 box, with 11 bottles from the Mod.
                            drPedido("cajas") = Fix(cajas)
                            drPedido("botellas") = botellas
                        End If
                    Else
                        drPedido("cajas") = drPedido("cantidad")
                        drPedido("botellas") = 0
                    End If
                Next
                ' Marks the edited rows as unchanged before the table is bound.
                TB.AcceptChanges()
            End If
            ' Binding happens after the extra columns exist, so the pivot grid can offer cajas and
            ' botellas as fields.
            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()
        End If
    End Sub
    Sub Exportar()
        ' These options reach only the temp-folder export. They write cell values rather than
        ' display text, with no merged cells or grouping.
        Dim Opt As New DevExpress.XtraPrinting.XlsxExportOptionsEx
        Opt.ExportType = DevExpress.Export.ExportType.WYSIWYG
        Opt.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        Opt.AllowCellMerge = DevExpress.Utils.DefaultBoolean.False
        Opt.AllowGrouping = DevExpress.Utils.DefaultBoolean.False
        Dim cFileName As String
        ' The POS_Online branch joins the ruta_xls setting and the file name by plain
        ' concatenation, so the setting must end with a path separator. The name carries a
        ' timestamp down to the second.
        If idmodulo = TelviZo.BusinessEntities.General.eModulo.POS_Online And Not System.String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            cFileName = "AnalisisPedido_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xlsx"
            PivotGridControl1.ExportToXlsx(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & cFileName)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", cFileName), "OK", My.Resources.ok)

        Else
            ' The export gets a random name plus the suffix in the temp folder, and the shell
            ' then opens it.
            cFileName = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName() & "_AnalisisPedido.xlsx")
            PivotGridControl1.ExportToXlsx(cFileName, Opt)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(cFileName)
        End If

    End Sub
    ''' <summary>
    ''' Builds one report row per row of TB. It needs the columns documento, fecha_documento2 and
    ''' importe_total, the Raldera columns when that credential is active, and a client row in
    ''' cboClientes.Tabla. Anything thrown on the way shows up in the Catch alert.
    ''' </summary>
    Sub Imprimir()
        Try
            Dim RPT As New Reportes.Win.RPTAnalisisVentas
            Dim TBPlantilla As New DataTable
            Dim TBPedido As New DataTable
            Dim ds As New DataSet
            Dim dr As DataRow = Nothing
            ' GetTempFileName creates an empty file on disk. The layout goes to a sibling path
            ' with the "_repx" suffix, and both files are deleted on the missing-template path and
            ' after loading.
            Dim archivoTemporal As String = My.Computer.FileSystem.GetTempFileName()
            Dim direccionTemporalXLSX As String = archivoTemporal & "_repx"
            Dim bl As New BusinessLogic.RPTComercial_BL
            Dim debe As New BusinessEntities.Empresa_BE
            ds = bl.analisisVentas
            debe = BusinessLogic.Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("idempresa"), True)


            ' Company header fields and the search range repeat on every report row, so the layout
            ' can show them in any band.
            For Each drpedido As DataRow In TB.Rows


                dr = ds.Tables(0).NewRow
                dr("empresa_logo") = debe.Logo
                dr("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                dr("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                dr("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")
                dr("documento") = drpedido("documento")
                dr("producto") = drpedido("producto")
                dr("fecha_inicio") = Me.deFechaInicio.EditValue
                dr("fecha_fin") = Me.deFechaFin.EditValue
                dr("fecha_emision") = drpedido("fecha_documento2")
                ' Every line takes the client name from the first row of the client selector's
                ' table, so the report names a single client.
                dr("cliente") = cboClientes.Tabla.Rows(0)("persona")
                dr("cantidad") = drpedido("cantidad")
                dr("importe_total") = drpedido("importe_total")
                If BusinessEntities.General.CredencialSistema = BusinessEntities.General.eCredencial.Raldera Then
                    dr("cajas") = drpedido("cajas")
                    dr("botellas") = drpedido("botellas")
                End If
                ds.Tables(0).Rows.Add(dr)
            Next
            ds.Tables(0).AcceptChanges()
            ' Only the first template row returned for document 5014 is used, and its archivo text
            ' is written to disk because LoadLayout is given a file path here.
            TBPlantilla = BusinessLogic.Plantilla_BL.Lista_CB(5014, "S")
            If IsNothing(TBPlantilla) OrElse TBPlantilla.Rows.Count = 0 Then
                System.IO.File.Delete(archivoTemporal)
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                Exit Sub
            End If
            System.IO.File.WriteAllText(direccionTemporalXLSX, TBPlantilla.Rows(0)("archivo"))

            RPT.LoadLayout(direccionTemporalXLSX)
            System.IO.File.Delete(direccionTemporalXLSX)
            System.IO.File.Delete(archivoTemporal)

            ' The report gets the filled DataSet, and its own SqlConnection1 is pointed at the
            ' system connection string.
            RPT.DataSource = ds
            RPT.SqlConnection1.ConnectionString = BusinessEntities.General.Conexion
            RPT.ShowRibbonPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    ''' <summary>
    ''' The template list is reloaded only when the dialog closes with OK.
    ''' </summary>
    Private Sub btnVerPlantillas_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim _PlantillaXML_Lista As New PlantillaXML_Lista
        _PlantillaXML_Lista.VerTodos = True
        _PlantillaXML_Lista.IDTipo = BusinessEntities.Definiciones.eTipoConsulta.Pivot
        If _PlantillaXML_Lista.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub
    ''' <summary>
    ''' Fills the nav group with one link per saved pivot layout. Each link's Tag holds idplantilla,
    ''' which Mensajebtn reads when the link is clicked.
    ''' </summary>
    Sub CargaPlantillas()
        Dim TBPlantilla As New DataTable
        Try

            ' The group is cleared first, so repeated calls after saving or editing templates do
            ' not duplicate links.
            Me.NavLista2.ItemLinks.Clear()
            TBPlantilla = Me.BLPlantillas.Lista(BusinessEntities.Definiciones.eTipoConsulta.Pivot, True)
            ' The loop counter is 1-based for the link names navVista_1, navVista_2 and so on,
            ' while rows are read at i - 1.
            For i As Int32 = 1 To TBPlantilla.Rows.Count

                Dim nav As New DevExpress.XtraNavBar.NavBarItem
                nav.Caption = " - " & TBPlantilla.Rows(i - 1)("plantilla")
                nav.Tag = TBPlantilla.Rows(i - 1)("idplantilla")
                nav.Name = "navVista_" & i
                AddHandler nav.LinkClicked, AddressOf Mensajebtn
                Me.NavLista2.ItemLinks.Add(nav)
            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            ' Tag holds the idplantilla stored by CargaPlantillas, converted to Int32 here.
            Dim IDPlantilla As Int32 = CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(IDPlantilla))
            PivotGridControl1.RefreshData()
            ' The form title takes the link caption, including its " - " prefix.
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the current pivot layout as a new template. The edit dialog fills the rest of BE, and
    ''' the list is reloaded after a successful insert.
    ''' </summary>
    Sub GuardaPlantilla()
        Dim BE As New BusinessEntities.PlantillaERP_BE
        Try
            ' IDPlantilla 0 marks the entity as a new record for Agregar.
            BE.IDPlantilla = 0
            BE.IDTipo = BusinessEntities.Definiciones.eTipoConsulta.Pivot
            Dim _PlantillaXML_Edit As New PlantillaXML_Edit
            _PlantillaXML_Edit.BEPlantillaXML = BE

            If _PlantillaXML_Edit.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Dim cTempBase = My.Computer.FileSystem.GetTempFileName()
                Dim cFileName = cTempBase & ".xml"
                ' The layout is written to a temp .xml file and read back as text. Both that file
                ' and the empty base file from GetTempFileName are removed afterwards.
                PivotGridControl1.SaveLayoutToXml(cFileName)
                BE.Archivo = System.IO.File.ReadAllText(cFileName)
                System.IO.File.Delete(cFileName)
                System.IO.File.Delete(cTempBase)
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

    Private Sub btnGuardaPlantilla_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    ''' <summary>
    ''' Zona is editable only when the order type value equals 1. Buscar still reads
    ''' cbZona.EditValue when it is disabled, so a value picked earlier is still sent.
    ''' </summary>
    Private Sub cbPedidoTipo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbPedidoTipo.EditValueChanged
        If Me.cbPedidoTipo.EditValue = 1 Then
            Me.cbZona.Enabled = True
        Else
            Me.cbZona.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The checkbox toggles row totals and row grand totals together. Totals for single values stay
    ''' off in both states.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        If Me.CheckEdit1.Checked = True Then
            Me.PivotGridControl1.OptionsView.ShowRowTotals = True
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            Me.PivotGridControl1.OptionsView.ShowRowTotals = False
            Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            Me.PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        End If

        Me.PivotGridControl1.Refresh()
    End Sub


End Class
