' Builds a per-client sales and commission report for one seller and date range, and shows it in a
' grid that can be exported to Excel or printed as a report. actualizar checks the seller and
' starts BackgroundWorker1. Its DoWork handler runs hilo_inicio, which loads TB and, for the
' Talratro credential, adds box, bottle, unit and share columns. RunWorkerCompleted then runs
' hilo_fin, which reports any error or binds TB to the grid. TB and msj_error are the only
' hand-off between those two steps, so hilo_fin must not run before hilo_inicio has finished.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Imports System.Configuration
Imports DevExpress.XtraEditors


Public Class RercordClientes

    ''' <summary>
    ''' Holds the result of the last query. It is filled on the worker thread and read by hilo_fin,
    ''' imprimir and the grid.
    ''' </summary>
    Private TB As New DataTable
    Private TBPrecios As New DataTable
    Private TBCobranza As New DataTable
    ''' <summary>
    ''' Reused for each row in hilo_inicio. It holds the presentations of that row's unit of
    ''' measure.
    ''' </summary>
    Private TBPresentaciones As New DataTable
    'Variables 
    Private msj_error As String

    ''' <summary>
    ''' Defaults the range to the first day of the current month through now.
    ''' </summary>
    Public Sub inicio()
        Try
            deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
            deHasta.EditValue = Now

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub Comisiones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Runs on the background thread and catches every exception into msj_error, so no error
    ''' reaches the worker itself. total accumulates unidades_total over all processed rows and is
    ''' the base for porc_venta.
    ''' </summary>
    Public Sub hilo_inicio()
        Dim total As Decimal = 0
        Try
            msj_error = ""
            TB = Documento_Transaccion_BL.recordPorClientesPorFechas(cboVendedor.Codigo, deDesde.EditValue, deHasta.EditValue)
            ' The extra columns are added and filled only under this credential. Otherwise TB is
            ' bound exactly as the business layer returns it.
            If General.CredencialSistema = General.eCredencial.Talratro Then
                TB.Columns.Add("contado_cajas", GetType(Integer))
                TB.Columns.Add("contado_botellas", GetType(Integer))
                TB.Columns.Add("credito_cajas", GetType(Integer))
                TB.Columns.Add("credito_botellas", GetType(Integer))
                TB.Columns.Add("promocion_cajas", GetType(Integer))
                TB.Columns.Add("promocion_botellas", GetType(Integer))
                TB.Columns.Add("total_cajas", GetType(Integer))
                TB.Columns.Add("total_botellas", GetType(Integer))
                TB.Columns.Add("cajas", GetType(Integer))
                TB.Columns.Add("botellas", GetType(Integer))
                TB.Columns.Add("importe_comision", GetType(Decimal))

                TB.Columns.Add("unidades_contado", GetType(Decimal))
                TB.Columns.Add("unidades_credito", GetType(Decimal))
                TB.Columns.Add("unidades_promocion", GetType(Decimal))
                TB.Columns.Add("unidades_total", GetType(Decimal))
                TB.Columns.Add("porc_venta", GetType(Decimal))


                ' Commits the rows as unchanged before the per-row edits below.
                TB.AcceptChanges()
                For Each dr As DataRow In TB.Rows
                    Dim contado_cajas As Decimal = 0
                    Dim contado_botellas As Decimal = 0
                    Dim credito_cajas As Decimal = 0
                    Dim credito_botellas As Decimal = 0
                    Dim promocion_cajas As Decimal = 0
                    Dim promocion_botellas As Decimal = 0
                    Dim total_cajas As Decimal = 0
                    Dim total_botellas As Decimal = 0

                    ' Rows with this unit code, or with no presentations, are left untouched.
                    ' Their new columns stay DBNull, and they count neither toward total nor in
                    ' porc_venta.
                    If dr("codigo_unimed") <> "04" Then
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each drp As DataRow In TBPresentaciones.Rows
                                ' Only non-default presentations are used to split quantities into
                                ' boxes and loose bottles.
                                If drp("flag_predeterminado") <> "S" Then
                                    If Not IsDBNull(dr.Item("cantidad_contado")) Then
                                        ' "/" is real division, so fractions accumulate here and
                                        ' are truncated only at assignment. For example, 50 units
                                        ' with a factor of 12 give 4.1667 boxes here (stored as
                                        ' 4), and 50 Mod 12 gives 2 bottles. With several
                                        ' non-default presentations the boxes add up, while the
                                        ' bottles keep the last presentation's remainder.
                                        contado_cajas = contado_cajas + (dr.Item("cantidad_contado") / drp.Item("factor_alm_multiplica_por"))
                                        contado_botellas = (dr.Item("cantidad_contado") Mod drp.Item("factor_alm_multiplica_por"))
                                    End If
                                    If Not IsDBNull(dr.Item("cantidad_credito")) Then
                                        credito_cajas = credito_cajas + (dr.Item("cantidad_credito") / drp.Item("factor_alm_multiplica_por"))
                                        credito_botellas = (dr.Item("cantidad_credito") Mod drp.Item("factor_alm_multiplica_por"))
                                    End If
                                    If Not IsDBNull(dr.Item("cantidad_promocion")) Then
                                        promocion_cajas = promocion_cajas + (dr.Item("cantidad_promocion") / drp.Item("factor_alm_multiplica_por"))
                                        promocion_botellas = (dr.Item("cantidad_promocion") Mod drp.Item("factor_alm_multiplica_por"))
                                    End If

                                    If Not IsDBNull(dr.Item("cantidad_total")) Then
                                        total_cajas = total_cajas + (dr.Item("cantidad_total") / drp.Item("factor_alm_multiplica_por"))
                                        total_botellas = (dr.Item("cantidad_total") Mod drp.Item("factor_alm_multiplica_por"))
                                    End If

                                End If
                            Next

                            ' Fix truncates toward zero, so a partial box never rounds up.
                            dr("contado_cajas") = Fix(contado_cajas)
                            dr("contado_botellas") = contado_botellas
                            ' Unit counts are whole boxes times the row's factor, so loose bottles
                            ' are not included. With 4 boxes and a factor of 12, that is 48.
                            dr("unidades_contado") = (Fix(contado_cajas) * dr("factor"))


                            dr("credito_cajas") = Fix(credito_cajas)
                            dr("credito_botellas") = credito_botellas
                            dr("unidades_credito") = (Fix(credito_cajas) * dr("factor"))

                            dr("promocion_cajas") = Fix(promocion_cajas)
                            dr("promocion_botellas") = promocion_botellas
                            dr("unidades_promocion") = (Fix(promocion_cajas) * dr("factor"))

                            dr("total_cajas") = Fix(total_cajas)
                            dr("total_botellas") = total_botellas

                            ' Commission is earned on cash boxes only. For example, 4 boxes at a
                            ' commission of 1.50 give 6.00.
                            dr("importe_comision") = dr("contado_cajas") * dr("comision")
                            dr("unidades_total") = dr("unidades_contado") + dr("unidades_credito") + dr("unidades_promocion")
                            total = total + dr("unidades_total")
                        End If
                    Else
                    End If
                Next

                TB.AcceptChanges()

                ' Runs only after every row is processed, because it needs the final total.
                For Each drbis As DataRow In TB.Rows
                    If Not IsDBNull(drbis.Item("unidades_total")) Then
                        ' Gives each row's share of all units as a percentage. For example, 48 of
                        ' 192 units gives 25.
                        drbis.Item("porc_venta") = (drbis.Item("unidades_total") * 100) / total
                    End If
                Next
            End If
            TB.AcceptChanges()
        Catch ex As Exception
            msj_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the worker finishes, so it can safely touch controls. It
    ''' re-enables the buttons that actualizar disabled.
    ''' </summary>
    Public Sub hilo_fin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnExportar.Enabled = True

        If Not msj_error = "" Then
            AlertControl1.Show(Me, "Denegado", msj_error, "", My.Resources.problema)
        Else
            ' The column exists only under the Talratro credential. Select("total_cajas=0") does
            ' not match DBNull, so unprocessed rows stay in the grid.
            If TB.Columns.Contains("total_cajas") Then
                Dim result As DataRow() = TB.Select("total_cajas=0")
                For Each drb As DataRow In result
                    TB.Rows.Remove(drb)
                Next
            End If
            TB.AcceptChanges()
            gcComisiones.DataSource = TB
            gvComisiones.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Only one query can run at a time. The buttons stay disabled until hilo_fin re-enables them.
    ''' </summary>
    Public Sub actualizar()
        If validar() Then
        Else
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla", "", My.Resources.problema)
            Else
                btnActualizar.Enabled = False
                btnBuscar.Enabled = False
                btnActualizar.Enabled = False
                btnExportar.Enabled = False
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True when validation fails, so callers proceed only on False. A missing or
    ''' non-numeric seller code gives Val = 0 and is rejected.
    ''' </summary>
    Public Function validar()
        Dim retorno As Boolean = False

        If Val(cboVendedor.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Vendedor.", "", My.Resources.problema)
            retorno = True
        End If

        Return retorno
    End Function

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Public Sub exportar()
        ' The seller name and an .xls extension are appended to a fresh temp name. Process.Start
        ' then opens the file with whatever program is associated with .xls.
        Dim filename_temp As String = My.Computer.FileSystem.GetTempFileName + "_comision_" & cboVendedor.Descripcion & ".xls"
        gcComisiones.ExportToXls(filename_temp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "", My.Resources.ok)
        Process.Start(filename_temp)
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        If BackgroundWorker1.IsBusy Then
            ' 6 is DialogResult.Yes. No and Cancel leave the form open with the query still
            ' running.
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = 6 Then
                BackgroundWorker1.CancelAsync()
                Me.Close()
            End If
        Else
            Me.Close()
        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    ''' <summary>
    ''' Copies each row of TB into the first table of the report's data set, adding header data from
    ''' app settings and the range pickers. It then opens a preview.
    ''' </summary>
    Public Sub imprimir()
        Dim TBReporte As New DataSet
        Dim cont_total As Integer = 0
        Dim nro As String = ""

        ' Supplies the empty report data set whose first table's columns are filled below.
        TBReporte = Rpt_Logistica_BL.ComisionesTalratro

        Dim bandera As Boolean = False
        Dim prod As New Producto_BE

        For Each dr As DataRow In TB.Rows
            Dim miRow As DataRow = TBReporte.Tables(0).NewRow
            miRow("empresa_rs") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
            miRow("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
            miRow("vendedor") = cboVendedor.Descripcion
            miRow("codigo_producto") = dr("codigo_producto")
            miRow("fecha_inicio") = deDesde.EditValue
            miRow("fecha_fin") = deHasta.EditValue

            ' Makes one product lookup per row to get the description printed in the report.
            prod = Producto_BL.Obtener(dr("codigo_producto"))
            miRow("descripcion") = prod.Producto2

            miRow("valor_comision") = dr("comision")

            miRow("unidad_medida") = dr("unidad_medida")
            miRow("cajas_contado") = dr("contado_cajas")
            miRow("botellas_contado") = dr("contado_botellas")
            miRow("importe_contado") = dr("importe_contado")

            miRow("cajas_credito") = dr("credito_cajas")
            miRow("botellas_credito") = dr("credito_botellas")
            miRow("importe_credito") = dr("importe_credito")

            miRow("cajas_promocion") = dr("promocion_cajas")
            miRow("botellas_promocion") = dr("promocion_botellas")
            miRow("importe_promocion") = dr("importe_promocion")

            miRow("cajas_total") = dr("total_cajas")
            miRow("botellas_total") = dr("total_botellas")
            miRow("importe_total") = dr("importe_total")
            miRow("comision_total") = dr("importe_comision")

            TBReporte.Tables(0).Rows.Add(miRow)
        Next
        TBReporte.Tables(0).AcceptChanges()

        ' The report's own connection is pointed at the application's connection string before it
        ' is shown.
        Dim view As New RPTComisiones
        view.SqlConnection1.ConnectionString = General.Conexion
        view.DataSource = TBReporte
        view.ShowPreview()
    End Sub

    ''' <summary>
    ''' Printing is blocked while a query is running or when there are no rows to print.
    ''' </summary>
    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        If BackgroundWorker1.IsBusy Then Exit Sub
        If IsNothing(TB) Then Exit Sub
        If TB.Rows.Count = 0 Then Exit Sub
        Me.imprimir()
    End Sub

    ''' <summary>
    ''' Value "1" shows amounts and commission. Value "2" shows factor, unit and share columns and
    ''' hides the amounts. Any other value leaves the columns as they are.
    ''' </summary>
    Private Sub rgTipoReporte_EditValueChanged(sender As Object, e As EventArgs) Handles rgTipoReporte.EditValueChanged
        If rgTipoReporte.EditValue = "1" Then
            colFactor.Visible = False
            colUnidadesContado.Visible = False
            colUnidadesCredito.Visible = False
            colUnidadesPromocion.Visible = False
            colTotalUnidades.Visible = False
            colPorcVenta.Visible = False
            colImporteContado.Visible = True
            colImporteCredito.Visible = True
            colImportePromocion.Visible = True
            colImporteTotal.Visible = True
            colComision.Visible = True

        ElseIf rgTipoReporte.EditValue = "2" Then
            colFactor.Visible = True
            colUnidadesContado.Visible = True
            colUnidadesCredito.Visible = True
            colUnidadesPromocion.Visible = True
            colTotalUnidades.Visible = True
            colPorcVenta.Visible = True
            ' Places the share column at visible position 5 each time it is shown.
            colPorcVenta.ColVIndex = 5

            colImporteContado.Visible = False
            colImporteCredito.Visible = False
            colImportePromocion.Visible = False
            colImporteTotal.Visible = False
            colComision.Visible = False
        End If
    End Sub
End Class
