' Loads sales per seller for a date range and seller into a pivot grid, and exports that grid to
' an xlsx file. On load, both dates are set to today and Buscar runs. Buscar copies the editor
' values into fields and starts BackgroundWorker1, whose DoWork runs Buscar_Inicio to fill TB off
' the UI thread. RunWorkerCompleted then runs Buscar_Fin, which binds TB and re-enables the
' buttons. Module 30 picks a different query, limits the start date and changes the export target,
' and the CyleNexLicores credential adds box and bottle columns.
Imports DevExpress.XtraPrinting
Imports System.Configuration

Public Class VentasVendedor

    Dim fecha As Date
    ''' <summary>
    ''' Buscar fills these dates and codigoVendedor on the UI thread, so the worker thread reads
    ''' plain fields rather than the editors.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Buscar_Inicio writes TB on the worker thread, and Buscar_Fin binds it once the worker
    ''' completes.
    ''' </summary>
    Dim TB As DataTable
    Dim TBPresentaciones As DataTable
    Dim tb_RangoHoras As DataTable
    Dim hora As String
    Dim minuto As String
    Dim contador As Int16
    Dim codigoVendedor As Double

    ''' <summary>
    ''' CargarDatos reads this at Load, so it must be set before the form is shown.
    ''' </summary>
    Public Property idmodulo As Integer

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

    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    ''' <summary>
    ''' Only row headers are changed, and the grand total row is labelled "Total".
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.IsColumn Then Return
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = "Total"
        End If
    End Sub

    Sub CargarDatos()

        tb_RangoHoras = TelviZo.BusinessLogic.Rango_Horas_Venta_BL.ListarTodos

        deFechaInicio.EditValue = Now
        deFechaFin.EditValue = Now
        If idmodulo = 30 Then
            ' The earliest start date is the first day of the month two months back, so from any
            ' day in May the minimum is 1 March.
            deFechaInicio.Properties.MinValue = DateAdd(DateInterval.Month, -2, New Date(Now.Year, Now.Month, 1))

        End If


        Buscar()

        personaliza()
    End Sub

    Sub Buscar_Inicio()
        Try
            btnBuscar.Enabled = False : btnExportar.Enabled = False


            ' Both queries take the same three arguments.
            If idmodulo = 30 Then
                TB = TelviZo.BusinessLogic.ConsultasVentasCaja_BL.VentasVendedor(fechaIni, fechaFin, codigoVendedor)
            Else
                TB = TelviZo.BusinessLogic.ConsultasVentasCaja_BL.VentasVendedorCentral(fechaIni, fechaFin, codigoVendedor)
            End If

            If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.CyleNexLicores Then
                ' The columns are added after the query, so every row starts with them empty and
                ' is filled only by the loop below.
                TB.Columns.Add("cajas", GetType(Integer))
                TB.Columns.Add("botellas", GetType(Integer))

                Dim dec_cajas As Decimal
                Dim dec_botellas As Decimal

                For Each dr As DataRow In TB.Rows
                    dec_cajas = 0
                    dec_botellas = 0
                    ' Unit "04" is taken as a box, so the quantity is copied to cajas with zero
                    ' bottles, while other units are split by their presentations.
                    If dr.Item("codigo_unimed") <> "04" Then 'CAJA
                        TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(dr.Item("codigo_unimed"))
                        ' A unit with no presentations leaves cajas and botellas empty for that
                        ' row.
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each dr_det As DataRow In TBPresentaciones.Rows
                                If dr_det.Item("flag_predeterminado") <> "S" Then
                                    ' Worked example: cantidad 27 with factor 12 gives 2.25 here,
                                    ' then Fix stores 2 boxes, and 27 Mod 12 leaves 3 bottles.
                                    ' Boxes and bottles both keep only the last non-default
                                    ' presentation.
                                    dec_cajas = (dr.Item("cantidad") / dr_det.Item("factor_alm_multiplica_por"))
                                    dec_botellas = dr.Item("cantidad") Mod dr_det.Item("factor_alm_multiplica_por")
                                End If
                            Next
                            ' Fix truncates toward zero, so -2.25 becomes -2 rather than -3.
                            dr.Item("cajas") = Fix(dec_cajas)
                            dr.Item("botellas") = dec_botellas
                        End If
                    Else
                        dr.Item("cajas") = dr.Item("cantidad")
                        dr.Item("botellas") = 0
                    End If
                Next

                TB.AcceptChanges()

            End If
            ' Marks the computed columns as unchanged, so the grid gets the table with no pending
            ' row edits.
            TB.AcceptChanges()

        Catch ex As Exception
            ' This code runs on the worker thread, so the alert is marshalled to the UI thread. TB
            ' then keeps whatever it held when the error happened, and Buscar_Fin still binds it.
            Me.Invoke(New Action(Sub() AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)))
        End Try
    End Sub

    Sub Buscar_Fin()
        PivotGridControl1.DataSource = TB
        PivotGridControl1.BestFit()

        PB_Buscar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscar.Enabled = True : btnExportar.Enabled = True
    End Sub


    Sub Buscar()
        ' A second click during a search is ignored, because RunWorkerAsync throws while the
        ' worker is busy.
        If BackgroundWorker1.IsBusy Then Exit Sub
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        ' Val gives 0 for an empty or non-numeric code.
        codigoVendedor = Val(cboVendedores.Codigo)
        PB_Buscar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub Exportar()
        Dim rutaArchivo As String
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG

        ' The configured folder is joined to the name as it is, so the setting must end with a
        ' path separator. The name carries a 14-digit timestamp so repeated exports don't collide.
        If idmodulo = 30 And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            rutaArchivo = "Ventas_x_Vendedor_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & ".xlsx"
            PivotGridControl1.ExportToXlsx(ConfigurationManager.AppSettings("ruta_xls") & rutaArchivo, options)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", rutaArchivo), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file, and the suffix makes a separate path,
            ' which is then opened with the program associated with xlsx.
            rutaArchivo = My.Computer.FileSystem.GetTempFileName & "_Ventas_x_Vendedor.xlsx"
            PivotGridControl1.ExportToXlsx(rutaArchivo, options)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(rutaArchivo)
        End If
    End Sub

    Sub personaliza()
        Select Case TelviZo.BusinessEntities.General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.CyleNexLicores
                ' Only this credential hides the quantity column; any other keeps the designed
                ' layout.
                colCantidad.Visible = False
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' This handler runs on a thread-pool thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub
End Class
