' Implements a sales-by-channel analysis screen: filters are set on load, a background worker runs
' the query, and the resulting table is shown in a pivot grid that can be exported to Excel or
' printed through a stored report template. Buscar starts the worker, hilo_inicio reads the filter
' controls and queries, and hilo_fin shows the result or the error. The fields TB and msg_error
' carry the result and any error message from the worker thread back to the UI thread. Imprimir
' reads TB, so it reflects the last completed search.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports Mantenimientos.Win.Util
Imports Reportes.Win
Imports DevExpress.XtraReports.UI
Imports System.Configuration
Imports System.IO
Imports System.ComponentModel

Partial Public Class DMAnalisisXcanal
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property idmodulo As Integer

#Region "Procedimientos Base"
#Region "Formulario"
    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub


    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()

    End Sub
    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub
    ''' <summary>
    ''' Replaces the grand-total header text in the pivot grid with "Total"; other value types keep
    ''' their default text.
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = "Total"
        End If
    End Sub

#End Region

#End Region

#Region "Mis Procedimientos"


    ''' <summary>
    ''' Sets the default date range from the first day of the current month up to now, so on the
    ''' 17th the range covers days 1 through 17. It then fills the branch, channel and zone lists
    ''' and applies the department filter before templates are loaded.
    ''' </summary>
    Sub CargarDatos()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CBCorp2
        cboCanal.Properties.DataSource = Canal_BL.traerCanales
        cboDepartamento.Filtro = "codigo_pais='167' and tipo_ubigeo=1 "
        cbZona.Properties.DataSource = Zonas_Comercial_BL.Listar_Todos("")
        personaliza()

        CargaPlantillas()
    End Sub
    Sub personaliza()
        Dim credencial As General.eCredencial = General.CredencialSistema
    End Sub

    Sub Buscar()
        ' RunWorkerAsync raises an exception if the worker is already running, so a second click
        ' during a search is ignored.
        If (BackgroundWorker1.IsBusy) Then
            Exit Sub
        End If
        'controles
        PivotGridControl1.DataSource = Nothing

        PivotGridControl1.BestFit()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False

        LiberarMemoria()
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Control values are read inside Me.Invoke because the controls
    ''' belong to the UI thread. The query itself runs after the Invoke block, so the UI is not
    ''' blocked during the database call.
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            Dim consulta As String = ""
            Dim consulta2 As String = ""
            Dim idCliente As Integer = 0
            Me.Invoke(New Windows.Forms.MethodInvoker(Sub()
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue


            ' consulta collects branch and channel conditions that use the table aliases a and d.
            ' consulta2 collects location and zone conditions. Each fragment starts with "and" so
            ' it can be appended after existing conditions.
            If cboSucursal.EditValue <> "" Then
                consulta = consulta & "  and a.IDSUCURSAL in ( " & ListaEnteros(cboSucursal.EditValue) & ") "
            End If
            If cboCanal.EditValue <> "" Then
                consulta = consulta & " and  d.IDCANAL in (" & ListaEnteros(cboCanal.EditValue) & ") "

            End If
            If cboDepartamento.Descripcion <> "" Then
                ' Single quotes in text values are doubled before being placed inside the quoted
                ' SQL literal.
                consulta2 = consulta2 & "  and departamento = '" & Replace(cboDepartamento.Descripcion, "'", "''") & "' "

            End If
            If cboProvincia.Descripcion <> "" Then
                consulta2 = consulta2 & "  and provincia = '" & Replace(cboProvincia.Descripcion, "'", "''") & "' "

            End If
            If cboDistrito.Descripcion <> "" Then
                consulta2 = consulta2 & "  and distrito = '" & Replace(cboDistrito.Descripcion, "'", "''") & "' "

            End If
            If cbZona.EditValue <> 0 Then
                consulta2 = consulta2 & " and  zona ='" & Replace(cbZona.Text, "'", "''") & "' "

            End If

            ' Val returns 0 for an empty or non-numeric code, so idCliente is 0 when no client is
            ' chosen.
            idCliente = CInt(Val(cboClientes.Codigo))
            End Sub))

            TB = VentasBI_BL.DMAnalisisXcanal(fechaIni, fechaFin, consulta, idCliente, consulta2)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Turns a comma-separated selection into a list of integers in invariant-culture form. For
    ''' example, " 3, 012,,5" becomes "3,12,5". Blank parts are skipped, and a non-numeric part
    ''' throws a FormatException.
    ''' </summary>
    Private Function ListaEnteros(valor As Object) As String
        Dim ids As New System.Collections.Generic.List(Of String)
        For Each parte As String In CStr(valor).Split(","c)
            If parte.Trim() <> "" Then
                ids.Add(Long.Parse(parte.Trim(), Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture))
            End If
        Next
        Return String.Join(",", ids)
    End Function
    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted. On error it shows the message, clears
    ''' msg_error so the next search starts clean, and binds an empty table instead of a partial
    ''' result.
    ''' </summary>
    Public Sub hilo_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
            TB = New DataTable
        Else
            TB.AcceptChanges()
        End If
        PivotGridControl1.DataSource = TB

        PivotGridControl1.BestFit()
    End Sub

    Public Sub Exportar()

        Dim opcionesExportarXLSX As New DevExpress.XtraPrinting.XlsxExportOptionsEx()

        opcionesExportarXLSX.ExportType = DevExpress.Export.ExportType.WYSIWYG
        opcionesExportarXLSX.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        opcionesExportarXLSX.AllowCellMerge = DevExpress.Utils.DefaultBoolean.False
        opcionesExportarXLSX.AllowGrouping = DevExpress.Utils.DefaultBoolean.False
        ' In the POS_Online module with a configured path, the file gets a timestamped name and is
        ' concatenated directly onto ruta_xls, so the setting must end with a path separator.
        ' Otherwise, it is written to a temp location and opened with the associated application.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then

            Dim nombre = "AnalisisVentas_" + Date.Now.ToString("yyyyMMddHHmmss") + ".xlsx"

            PivotGridControl1.ExportToXlsx(ConfigurationManager.AppSettings("ruta_xls") + nombre)

            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nombre), "OK", My.Resources.ok)
        Else
            ' The temp name gets a suffix so the export has an .xlsx extension.
            Dim salida As String = My.Computer.FileSystem.GetTempFileName + "_AnalisisVentas.xlsx"

            PivotGridControl1.ExportToXlsx(salida, opcionesExportarXLSX)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

            System.Diagnostics.Process.Start(salida)
        End If


    End Sub
    ''' <summary>
    ''' Copies each row of TB into the first table of the report DataSet, adding the company header
    ''' from configuration and the selected date range. It then loads the stored layout and shows a
    ''' preview. Any exception is shown as an alert.
    ''' </summary>
    Public Sub Imprimir()
        Try
            Dim reporte As New RPTAnalisisVentas

            Dim DS As New DataSet
            Dim DR As DataRow = Nothing
            Dim Rep As String = ""
            Dim Tabla As New DataTable

            Dim rpt As New RPTComercial_BL

            Dim _Empresa As New Empresa_BE
            DS = rpt.analisisVentas()

            _Empresa = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), True)

            For Each dw As DataRow In TB.Rows
                DR = DS.Tables(0).NewRow
                DR.Item("empresa_logo") = _Empresa.Logo
                DR.Item("empresa_nombre") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                DR.Item("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                DR.Item("empresa_direccion") = ConfigurationManager.AppSettings("direccion_empresa")

                DR.Item("documento") = dw("documento")
                DR.Item("producto") = dw("producto")
                DR.Item("fecha_inicio") = deFechaInicio.EditValue
                DR.Item("fecha_fin") = deFechaFin.EditValue
                DR.Item("fecha_emision") = dw("fecha_documento2")
                ' The client name is taken from the first row of the client selector's table for
                ' every row.
                DR.Item("cliente") = cboClientes.Tabla.Rows(0).Item("persona")
                DR.Item("cantidad") = dw("cantidad")
                DR.Item("importe_total") = dw("importe_total")

                DS.Tables(0).Rows.Add(DR)
            Next
            DS.Tables(0).AcceptChanges()

            Tabla = Plantilla_BL.Lista_CB(5014, "S")

            ' Without a stored template the report cannot be laid out, so printing stops with a
            ' message.
            If IsNothing(Tabla) OrElse Tabla.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                Exit Sub
            End If

            ' The layout is stored as text, but LoadLayout reads from a file. The text is
            ' therefore written to a temp file, which the Finally block deletes even if loading
            ' fails.
            Rep = My.Computer.FileSystem.GetTempFileName
            Try
                File.WriteAllText(Rep, Tabla.Rows(0).Item("archivo"))
                reporte.LoadLayout(Rep)
            Finally
                File.Delete(Rep)
            End Try
            reporte.DataSource = DS
            reporte.SqlConnection1.ConnectionString = General.Conexion
            reporte.ShowRibbonPreview()

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub


    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim f As New PlantillaXML_Lista
        f.VerTodos = True
        f.IDTipo = eTipoConsulta.cDocVenta
        ' Templates are reloaded only when the dialog closes with OK.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub

#End Region


End Class
