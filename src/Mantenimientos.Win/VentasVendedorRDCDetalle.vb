' Queries salesperson sales for a date range and a store choice, shows four views of the result
' (by branch, detail, accumulated, by hour) in separate grids, and exports the grid on the
' selected tab to Excel. Buscar runs on the UI thread: it locks the inputs, copies the filter
' values into fields and starts BackgroundWorker1. DoWork calls Buscar_Inicio, which fills the
' four DataTable fields from ConsultasVentasCaja_BL. RunWorkerCompleted then calls Buscar_Fin,
' which binds those tables and unlocks the inputs. The tab click handler shows or hides the hour
' editors, and Buscar reads that visibility to decide whether an hour range is sent.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraPrinting
Public Class VentasVendedorRDCDetalle

    Dim fecha As Date
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' The result tables are written on the worker thread by Buscar_Inicio and read on the UI
    ''' thread by Buscar_Fin. They are set to Nothing when the query fails.
    ''' </summary>
    Dim TBDetalle As DataTable
    Dim TBPresentaciones As DataTable
    Dim tb_RangoHoras As DataTable
    Dim TBSucursal As DataTable
    Dim TBHora As DataTable
    Dim TBAcumulado As DataTable
    Dim hora, minuto As String
    Dim contador As Int16
    ''' <summary>
    ''' These snapshot fields are filled by Buscar before the worker starts, so Buscar_Inicio reads
    ''' them and not the controls.
    ''' </summary>
    Dim tiendaSel As Object
    Dim horaVisibleSel As Boolean
    Dim horaIniSel, horaFinSel As Object
    ''' <summary>
    ''' A value of 30 limits how far back the start date can go and sends exports to the configured
    ''' "ruta_xls" folder.
    ''' </summary>
    Public Property idmodulo As Integer

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub
    '----------------------
    '   -- PROCEDIMIENTOS
    '-------------------------
    Sub CargarDatos()
        rgTienda.EditValue = "S"
        GridView1.OptionsCustomization.AllowColumnMoving = False
        GridView2.OptionsCustomization.AllowColumnMoving = False
        GridView3.OptionsCustomization.AllowColumnMoving = False
        GridView4.OptionsCustomization.AllowColumnMoving = False

        tb_RangoHoras = Rango_Horas_Venta_BL.ListarTodos
        deFechaInicio.EditValue = Now
        deFechaFin.EditValue = Now
        If idmodulo = 30 Then
            ' Sets the lower limit to the first day of the month two months back. For example, on
            ' 15 March the earliest start date allowed is 1 January.
            deFechaInicio.Properties.MinValue = DateAdd(DateInterval.Month, -2, New Date(Now.Year, Now.Month, 1))
        End If
        ' The first query runs at load with today as both the start and end date.
        Buscar()
        personaliza()
    End Sub
    Sub Buscar_Inicio()
        Try

            TBDetalle = ConsultasVentasCaja_BL.VentasVendedorDetalle(fechaIni, fechaFin, tiendaSel)
            TBSucursal = ConsultasVentasCaja_BL.VentasVendedorSucursal(fechaIni, fechaFin, tiendaSel)
            TBAcumulado = ConsultasVentasCaja_BL.VentasVendedorDetalleAcumulado(fechaIni, fechaFin, tiendaSel)
            Dim strHoraFin As String
            Dim strHoraIni As String
            ' The hour range is sent only while the hour editors are visible, and each value is
            ' padded to two digits (9 becomes "09"). Otherwise both values are empty strings.
            If (horaVisibleSel) Then
                strHoraIni = String.Format("{0:00}", horaIniSel)
                strHoraFin = String.Format("{0:00}", horaFinSel)
            Else
                strHoraIni = ""
                strHoraFin = ""
            End If

            TBHora = ConsultasVentasCaja_BL.VentasVendedorDetalleXhora(fechaIni, fechaFin, tiendaSel, strHoraIni, strHoraFin)
            TBSucursal.AcceptChanges()
            TBDetalle.AcceptChanges()
            TBAcumulado.AcceptChanges()
            TBHora.AcceptChanges()

        Catch ex As Exception
            TBDetalle = Nothing
            TBSucursal = Nothing
            TBAcumulado = Nothing
            TBHora = Nothing
            ' This code runs on the worker thread, so the alert is marshalled to the UI thread
            ' through Invoke.
            Me.Invoke(New Action(Sub() AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)))
        End Try
    End Sub
    Sub Buscar_Fin()
        GridVentas.DataSource = vbNull
        GridVentas2.DataSource = vbNull
        GridVentas3.DataSource = vbNull
        GridVentas4.DataSource = vbNull

        ' Grid-to-table mapping, which Exportar relies on: GridVentas is the branch view (tab
        ' "S"), GridVentas2 the detail view ("D"), GridVentas3 the accumulated view ("A") and
        ' GridVentas4 the hourly view ("H").
        GridVentas.DataSource = TBSucursal
        GridView1.BestFitColumns()

        GridVentas2.DataSource = TBDetalle
        GridView2.BestFitColumns()

        GridVentas3.DataSource = TBAcumulado
        GridView3.BestFitColumns()

        GridVentas4.DataSource = TBHora
        GridView4.BestFitColumns()

        ' Undoes the locking that Buscar applied before it started the worker.
        PB_Buscar.Visibility = BarItemVisibility.Never
        btnBuscar.Enabled = True
        btnExportar.Enabled = True


        deFechaInicio.Enabled = True
        deFechaFin.Enabled = True
    End Sub

    Sub Buscar()
        rgTienda.Focus()
        ' A second click while a query is running is ignored. Calling RunWorkerAsync on a busy
        ' worker would throw.
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        PB_Buscar.Visibility = BarItemVisibility.Always
        btnBuscar.Enabled = False
        btnExportar.Enabled = False
        deFechaInicio.Enabled = False
        deFechaFin.Enabled = False

        ' EditValue is converted to Date here, so a date editor with an empty value would fail at
        ' this point, on the UI thread.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        tiendaSel = rgTienda.EditValue
        horaVisibleSel = teHoraIni.Visible
        horaIniSel = teHoraIni.Value
        horaFinSel = teHoraFin.Value
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub Exportar()
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx With {
            .ExportType = DevExpress.Export.ExportType.WYSIWYG}
        Dim strNombreArchivo As String
        ' The setting value is joined directly to the file name, so the folder path must end with
        ' a separator. The timestamp in yyyyMMddHHmmss format keeps each export name distinct down
        ' to the second.
        If (idmodulo = 30) And Not String.IsNullOrEmpty(Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            strNombreArchivo = "Ventas_x_Vendedor_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xlsx"
            ' Tab page names select the grid to export. Only the tab that is currently selected is
            ' written.
            If tabConsulta.SelectedTabPage.Name = "D" Then
                GridVentas2.ExportToXlsx(Configuration.ConfigurationManager.AppSettings("ruta_xls") & strNombreArchivo, options)
            End If
            If tabConsulta.SelectedTabPage.Name = "S" Then
                GridVentas.ExportToXlsx(Configuration.ConfigurationManager.AppSettings("ruta_xls") & strNombreArchivo, options)
            End If
            If tabConsulta.SelectedTabPage.Name = "A" Then
                GridVentas3.ExportToXlsx(Configuration.ConfigurationManager.AppSettings("ruta_xls") & strNombreArchivo, options)
            End If
            If tabConsulta.SelectedTabPage.Name = "H" Then
                GridVentas4.ExportToXlsx(Configuration.ConfigurationManager.AppSettings("ruta_xls") & strNombreArchivo, options)
            End If
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel " & strNombreArchivo & " ha sido creado.", "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file and returns its path. Appending the
            ' suffix gives a new path ending in .xlsx beside it.
            strNombreArchivo = My.Computer.FileSystem.GetTempFileName & "_Ventas_x_Vendedor.xlsx"
            If tabConsulta.SelectedTabPage.Name = "D" Then
                GridVentas2.ExportToXlsx(strNombreArchivo, options)
            End If
            If tabConsulta.SelectedTabPage.Name = "S" Then
                GridVentas.ExportToXlsx(strNombreArchivo, options)
            End If
            If tabConsulta.SelectedTabPage.Name = "A" Then
                GridVentas3.ExportToXlsx(strNombreArchivo, options)
            End If
            If tabConsulta.SelectedTabPage.Name = "H" Then
                GridVentas4.ExportToXlsx(strNombreArchivo, options)
            End If
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' The exported file is opened with whatever program is registered for .xlsx files.
            Process.Start(strNombreArchivo)
        End If
    End Sub

    Sub personaliza()

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub

    Private Sub rbTipoConsulta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Buscar()
    End Sub
    Private Sub GridVentas_Click(sender As Object, e As EventArgs) Handles GridVentas.Click

    End Sub
    Private Sub btnBuscarF_Click(sender As Object, e As EventArgs) Handles btnBuscarF.Click
        Buscar()
    End Sub

    Private Sub GridVentas4_Click(sender As Object, e As EventArgs) Handles GridVentas4.Click

    End Sub

    ''' <summary>
    ''' Shows the hour editors only for the hourly tab, and resets them to 9 and 23 on every click
    ''' there. Hiding them makes the next Buscar send no hour range.
    ''' </summary>
    Private Sub tabConsulta_Click(sender As Object, e As EventArgs) Handles tabConsulta.Click
        If tabConsulta.SelectedTabPage.Name = "H" Then
            lblHoraInicio.Visible = True
            lblHoraFin.Visible = True
            teHoraIni.Visible = True
            teHoraFin.Visible = True
            teHoraIni.Value = 9
            teHoraFin.Value = 23
        Else
            lblHoraInicio.Visible = False
            lblHoraFin.Visible = False
            teHoraIni.Visible = False
            teHoraFin.Visible = False

        End If
    End Sub
End Class
