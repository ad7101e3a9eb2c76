' Queries stock movements for a date range and an optional product filter, shows them in a pivot
' grid, exports the grid to xlsx, and saves or loads pivot layouts as stored templates. A search
' runs in three steps that share form fields: Buscar on the UI thread reads the dates and builds
' Filtro. Buscar_Incio on the BackgroundWorker completes Filtro, fills TB and, for the QuasaRia
' credential, adds box and bottle columns. Buscar_Fin, raised on completion, re-enables the
' buttons and then either shows msg_error or binds TB. Templates are listed as nav bar links, and
' clicking one restores its layout.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPivotGrid

Public Class AnalisisMovimientos

    Dim BE_PtoVta As New Parametro_Punto_Venta_BE
    Dim BEAlm As New Almacen_POS_BE

    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Filled on the worker thread by Buscar_Incio and bound to the grid only by Buscar_Fin, after
    ''' the worker has finished.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Condition text sent to the business layer. Buscar builds it, Buscar_Incio extends it, and
    ''' Buscar_Fin clears it so the next search does not inherit the old conditions.
    ''' </summary>
    Dim Filtro As String
    
    Dim Almacen As String
    ''' <summary>
    ''' Set by Buscar_Incio when the query or conversion fails. Buscar_Fin tests it to choose
    ''' between showing the error and binding TB, and then clears it.
    ''' </summary>
    Dim msg_error As String
    Dim Flag_Logistica As Boolean

    Dim BLPlantillas As New PlantillaERP_BL

    ''' <summary>
    ''' When "S", the form searches as soon as it loads instead of setting both dates to today.
    ''' </summary>
    Property flag_interfaz As String
    ''' <summary>
    ''' POS_Online adds the configured warehouse condition to every search and lets Exportar write
    ''' to the configured folder.
    ''' </summary>
    Property idmodulo As Integer

    ''' <summary>
    ''' Only asks while a search is running. Yes requests cancellation and lets the form close; No
    ''' or Cancel keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Private Sub PivotGridControl1_DoubleClick(sender As Object, e As EventArgs)
        Stock_Actual()
        OP()
    End Sub

    ''' <summary>
    ''' Relabels grand total headers. The default "Grand Total" becomes "TOTAL  ", and any other
    ''' grand total text gets that prefix.
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(sender As System.Object, e As PivotFieldDisplayTextEventArgs)
        If e.ValueType = PivotGridValueType.GrandTotal Then
            e.DisplayText = "TOTAL  " & IIf(e.DisplayText = "Grand Total", "", e.DisplayText)
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Incio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub

    Private Sub btnOP_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        OP()
    End Sub

    Private Sub btnStockActual_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Stock_Actual()
    End Sub

    ''' <summary>
    ''' Either starts a search or defaults both dates to now; after that it always applies
    ''' permissions, the template list and per-credential column visibility, in that order.
    ''' </summary>
    Sub CargarDatos()
        If flag_interfaz = "S" Then
            Flag_Logistica = True
            Buscar()
        Else
            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now
        End If
        validaUsuario()
        CargaPlantillas()
        personaliza()
    End Sub

    Sub personaliza()
        ' QuasaRia replaces the Ingresos and Salidas fields with box and bottle fields.
        Select Case General.CredencialSistema
            ' For any credential not listed here, column visibility stays as designed.
            Case General.eCredencial.BRIVIREX, General.eCredencial.BIO
                colTemporada.Visible = False
            Case General.eCredencial.QuasaRia
                ColIngCajas.Visible = True
                ColIngBotellas.Visible = True
                ColSalCajas.Visible = True
                ColSalBotellas.Visible = True
                PivotGridField40.Visible = False
                ColSalidas.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Dates and filter are copied into fields here because the worker must read fields, not
    ''' controls.
    ''' </summary>
    Sub Buscar()

        fechaIni = CDate(deFechaInicio.EditValue)
        fechaFin = CDate(deFechaFin.EditValue)

        ' An empty filter box means no product condition at all.
        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            ' Each single quote is doubled so the value stays inside the quoted LIKE literal, e.g.
            ' O'Neil becomes O''Neil.
            Dim valorFiltro As String = Replace(Convert.ToString(txtFlitro.EditValue), "'", "''")
            ' Index 0 matches product code, 1 product name, 2 barcode, and 3 any of the three,
            ' each as a substring match.
            If rgFiltro.SelectedIndex = 0 Then
                Filtro = "a.codigo_producto like '%" & valorFiltro & "%'"
            ElseIf rgFiltro.SelectedIndex = 1 Then
                Filtro = "b.producto like '%" & valorFiltro & "%'"
            ElseIf rgFiltro.SelectedIndex = 2 Then
                Filtro = "b.codigo_barras like '%" & valorFiltro & "%'"
            ElseIf rgFiltro.SelectedIndex = 3 Then
                Filtro = "(a.codigo_producto like '%" & valorFiltro & "%' or b.producto like '%" & valorFiltro & "%' or b.codigo_barras like '%" & valorFiltro & "%')"
            End If
        End If

        ' Both search buttons stay disabled until Buscar_Fin, because calling RunWorkerAsync while
        ' the worker is busy throws InvalidOperationException.
        btnBuscar.Enabled = False
        btnBuscarDatos.Enabled = False

        ' Shown only for the duration of the search; Buscar_Fin hides it again.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it reads only fields and reports failure through msg_error
    ''' instead of touching controls.
    ''' </summary>
    Sub Buscar_Incio()
        Try
            If idmodulo = General.eModulo.POS_Online Then
                If Filtro <> "" Then
                    ' The warehouse id from the appSettings key idalmacen is appended unquoted,
                    ' joined with "and" when a product condition already exists.
                    Filtro = Filtro & " and c.idalmacen=" & System.Configuration.ConfigurationManager.AppSettings("idalmacen")

                Else
                    Filtro = " c.idalmacen=" & System.Configuration.ConfigurationManager.AppSettings("idalmacen")
                End If
            End If

            ' "1=1" keeps a condition before the ORDER BY even when nothing else is set. An empty
            ' Filtro becomes " 1=1 order by nro_oc, doc_alm"; "b.producto like '%x%'" becomes
            ' "b.producto like '%x%' and 1=1 order by nro_oc, doc_alm".
            If Filtro <> "" Then
                Filtro = Filtro & " and 1=1 order by nro_oc, doc_alm"
            Else
                Filtro = " 1=1 order by nro_oc, doc_alm"
            End If

            TB = ConsultasStock_BL.Analisis_Movimientos_Logistica(fechaIni, fechaFin, Filtro)
            If General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.QuasaRia Then

                ' These columns are only added for QuasaRia, which is the only credential where
                ' personaliza shows the box and bottle fields.
                TB.Columns.Add("ingreso_cajas", GetType(Integer))
                TB.Columns.Add("ingreso_botellas", GetType(Integer))
                TB.Columns.Add("salida_cajas", GetType(Integer))
                TB.Columns.Add("salida_botellas", GetType(Integer))

                Dim T As New DataTable
                For Each x As DataRow In TB.Rows

                    Dim cajas As Decimal = 0
                    Dim botellas__ing As Decimal = 0
                    Dim cantidad__ing As Decimal = 0

                    Dim botellas_sal As Decimal = 0
                    Dim cantidad_sal As Decimal = 0

                    Dim salidas As Decimal = 0

                    ' Unit "04" is copied as whole boxes with zero bottles. Any other unit is
                    ' split using the factor from its non-default detail rows.
                    If x("codigo_unimed") <> "04" Then

                        ' If this returns no rows, the four new columns stay DBNull for the row.
                        T = Unidad_Medida_BL.ListaDetalles(x("codigo_unimed"))

                        If T.Rows.Count > 0 Then

                            For Each y As DataRow In T.Rows

                                ' Each non-default detail row overwrites the results, so with
                                ' several such rows the last one wins. Because cajas stays 0, the
                                ' box count is simply quantity divided by factor.
                                If y("flag_predeterminado") <> "S" Then

                                    cantidad__ing = cajas + (x("ingresos") / y("factor_alm_multiplica_por"))

                                    ' Example with factor 12 and ingresos 30: 30 / 12 = 2.5, Fix
                                    ' gives 2 boxes, and 30 Mod 12 leaves 6 bottles.
                                    botellas__ing = x("ingresos") Mod y("factor_alm_multiplica_por")

                                    cantidad_sal = cajas + (x("salidas") / y("factor_alm_multiplica_por"))

                                    botellas_sal = x("salidas") Mod y("factor_alm_multiplica_por")

                                End If

                            Next

                            ' Fix truncates toward zero, so only whole boxes are stored and the
                            ' remainder is counted as bottles.
                            x("ingreso_cajas") = Fix(cantidad__ing)
                            x("ingreso_botellas") = botellas__ing

                            x("salida_cajas") = Fix(cantidad_sal)
                            x("salida_botellas") = botellas_sal

                        End If

                    Else
                        x("ingreso_cajas") = x("ingresos")
                        x("ingreso_botellas") = 0
                        x("salida_cajas") = x("salidas")
                        x("salida_botellas") = 0
                    End If
                Next
            End If

            ' Commits the added column values so the bound table carries no pending row changes.
            TB.AcceptChanges()
        Catch ex As Exception
            ' Not shown here because this runs off the UI thread; Buscar_Fin displays it.
            msg_error = ex.Message


        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted. On error the grid keeps its previous data
    ''' source.
    ''' </summary>
    Sub Buscar_Fin()

        btnBuscar.Enabled = True
        btnBuscar.Enabled = True
        btnBuscarDatos.Enabled = True
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Filtro = ""
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()

            Console.Write(Now)
        End If
    End Sub

    ''' <summary>
    ''' Uses data-aware xlsx export, so the file holds values rather than a printed image of the
    ''' grid.
    ''' </summary>
    Sub Exportar()

        Dim str As String
        Dim optionsXlsxEx As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        optionsXlsxEx.ExportType = DevExpress.Export.ExportType.DataAware

        ' The ruta_xlsx setting is joined directly to the file name, so it must end with a path
        ' separator. Timestamped names keep repeated exports from overwriting each other.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xlsx")) Then
            str = "AnalisisMovimientos_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xlsx"
            PivotGridControl1.ExportToXlsx(System.Configuration.ConfigurationManager.AppSettings("ruta_xlsx") & str, optionsXlsxEx)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", str), "OK", My.Resources.ok)

        Else

            ' The export name extends the temp file name, and the new file is opened through the
            ' shell's association for .xlsx.
            str = My.Computer.FileSystem.GetTempFileName & "_AnalisisMovimientos.xlsx"
            PivotGridControl1.ExportToXlsx(str, optionsXlsxEx)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(str)
        End If


    End Sub

    Sub Stock_Actual()
    End Sub

   
    Sub OP()
    End Sub


    Private Sub btnBuscarDatos_Click(sender As Object, e As EventArgs) Handles btnBuscarDatos.Click
        Buscar()
    End Sub

    ''' <summary>
    ''' The template list is reloaded only when the dialog returns OK.
    ''' </summary>
    Private Sub btnVerPlantillas_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim Frm As New PlantillaXML_Lista
        Frm.VerTodos = True
        Frm.IDTipo = TelviZo.BusinessEntities.Definiciones.eTipoConsulta.vista_interactiva

        If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the links from scratch. Each item's Tag holds its idplantilla and its click goes to
    ''' Mensajebtn; names run navVista_1, navVista_2 and so on.
    ''' </summary>
    Sub CargaPlantillas()
        Dim Dt As New DataTable


        Try

            NavLista2.ItemLinks.Clear()

            Dt = BLPlantillas.Lista(TelviZo.BusinessEntities.Definiciones.eTipoConsulta.vista_interactiva, True)

            For idx As Integer = 1 To Dt.Rows.Count
                Dim NB As New DevExpress.XtraNavBar.NavBarItem
                NB.Caption = " - " & Dt.Rows(idx - 1).Item("plantilla")
                NB.Tag = Dt.Rows(idx - 1).Item("idplantilla")
                NB.Name = "navVista_" & CStr(idx)
                AddHandler NB.LinkClicked, AddressOf Mensajebtn
                NavLista2.ItemLinks.Add(NB)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try


    End Sub

    ''' <summary>
    ''' The template id is read back from the clicked item's Tag. Its stored XML replaces the grid
    ''' layout, and the link caption becomes the window title.
    ''' </summary>
    Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try

            Dim idPlantilla As Integer = CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idPlantilla))
            PivotGridControl1.RefreshData()
            Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The current layout is written to a temp xml file and read back as text into Archivo before
    ''' Agregar stores it. On success the list is reloaded so the new template appears.
    ''' </summary>
    Sub GuardaPlantilla()
        Dim Plantilla As New PlantillaERP_BE
        Dim Frm As PlantillaXML_Edit
        Dim newfile As String
        Try

            Plantilla.IDPlantilla = 0
            Plantilla.IDTipo = CShort(TelviZo.BusinessEntities.Definiciones.eTipoConsulta.vista_interactiva)
            Frm = New PlantillaXML_Edit
            Frm.BEPlantillaXML = Plantilla

            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                newfile = My.Computer.FileSystem.GetTempFileName & ".xml"
                PivotGridControl1.SaveLayoutToXml(newfile)
                Plantilla.Archivo = System.IO.File.ReadAllText(newfile)
                If BLPlantillas.Agregar(Plantilla) Then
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

    ''' <summary>
    ''' The export button is shown only when the user has navigation access to Exportar_Anal_Mov. If
    ''' the check throws, the button keeps its designed visibility.
    ''' </summary>
    Sub validaUsuario()
        Try
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Exportar_Anal_Mov, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Navegacion), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
