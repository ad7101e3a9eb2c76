' Builds a per-product settlement analysis for the distribution order (OD) chosen for a
' salesperson, shows it in a pivot grid, and lets the user export it, print a report or approve
' the OD. Choosing a salesperson filters the OD combo, and choosing an OD sets the approve button
' from its flag_logistica and starts a load. The load runs on BackgroundWorker1: hilo_inicio fills
' the shared TB and msje_error off the UI thread, then hilo_fin binds TB or reports the error and
' sets datos. Printing reads TB and datos, so it depends on a finished load.
Imports TelviZo.BusinessEntities.Logistica
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Public Class AnalisisLiquidacion
    ''' <summary>
    ''' Written by hilo_inicio on the worker thread and read on the UI thread by hilo_fin and the
    ''' print handler, so it is replaced on every load.
    ''' </summary>
    Dim TB As DataTable
    ''' <summary>
    ''' Holds the presentation rows fetched for the unit of the row currently being split into boxes
    ''' and bottles.
    ''' </summary>
    Dim TBPresentaciones As DataTable
    ''' <summary>
    ''' An empty string means the last background load raised no exception; hilo_fin tests it.
    ''' </summary>
    Dim msje_error As String
    Dim datos As Boolean = False
    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    ''' <summary>
    ''' The button stays disabled until hilo_fin re-enables it, so repeated clicks cannot queue
    ''' another run.
    ''' </summary>
    Sub actualizar()
        validar()
        ' RunWorkerAsync throws when the worker is already running, so a busy worker is reported
        ' instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If
        btnActualizar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Its Return only leaves validar, so callers that must stop on a missing selection repeat the
    ''' check themselves, as the approve handler does.
    ''' </summary>
    Sub validar()
        If cboVendedores.Codigo = Nothing Or cboOrdenDistribucion.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un vendedor y una OD.", "", My.Resources.problema)
            Return
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and builds TB in three passes: missing outflow rows, one
    ''' consolidated row per product, then the box and bottle split.
    ''' </summary>
    Sub hilo_inicio()
        msje_error = ""
        Try

            TB = Kardex_BL.analisisLiquidacionPorOD(cboOrdenDistribucion.Codigo, "")
            ' Rows returned by the query leave this column null; only the rows added below set it.
            TB.Columns.Add("resumen", GetType(Integer))
            TB.AcceptChanges()

            ' A product with inflows but no outflow gets a zero-quantity SALIDA row, so the next
            ' pass, which walks SALIDA rows only, still gives it a consolidated row.
            For Each row As DataRow In TB.Select("tipo_movimiento='2. INGRESO'")
                Dim existe As Boolean = True
                ' The inner loop only tests whether any matching row exists; the product code is
                ' concatenated into the filter text.
                For Each rowa As DataRow In TB.Select("tipo_movimiento='1. SALIDA'  and codigo_producto='" & row("codigo_producto") & "'")
                    existe = False
                Next

                If existe Then
                    Dim rown As DataRow = TB.NewRow
                    rown("codigo_producto") = row("codigo_producto")
                    rown("unidad_medida") = row("unidad_medida")
                    rown("codigo_unimed") = row("codigo_unimed")
                    rown("producto") = row("producto")
                    rown("producto2") = row("producto2")
                    rown("categoria") = row("categoria")
                    rown("categoria2") = row("categoria2")
                    rown("linea") = row("linea")
                    rown("sublinea") = row("sublinea")
                    rown("idcategoria") = row("idcategoria")
                    rown("resumen") = 0
                    rown("cantidad") = 0
                    rown("tipo_movimiento") = "1. SALIDA"
                    TB.Rows.Add(rown)
                End If

            Next


            ' i counts SALIDA rows visited and cod_ite keeps the processed codes joined by commas,
            ' so each product gets one consolidated row even with several outflow rows.
            Dim i As Integer = 0

            Dim cod_ite As String = ""
            ' Select returns a fixed array, so the CONSOLIDADO rows added inside this loop are not
            ' visited.
            For Each row As DataRow In TB.Select("tipo_movimiento='1. SALIDA'")
                i = i + 1

                If i >= 2 Then
                    ' The trailing comma leaves an empty last part, which matches no non-empty
                    ' product code.
                    Dim partes As String() = cod_ite.Split(",")
                    Dim existe As Boolean = False
                    For Each parte As String In partes
                        If parte = row("codigo_producto") Then
                            existe = True
                        End If
                    Next
                    If existe Then
                        Continue For
                    End If

                End If

                Dim s As Integer = 0
                Dim e As Integer = 0


                ' Outflows and inflows of the product are summed separately.
                For Each rowa As DataRow In TB.Select("tipo_movimiento='1. SALIDA'  and codigo_producto='" & row("codigo_producto") & "'")
                    s = s + rowa("cantidad")
                Next

                For Each rowa As DataRow In TB.Select("tipo_movimiento='2. INGRESO' and codigo_producto='" & row("codigo_producto") & "'")
                    e = e + rowa("cantidad")
                Next

                Dim rown As DataRow = TB.NewRow
                rown("codigo_producto") = row("codigo_producto")
                rown("unidad_medida") = row("unidad_medida")
                rown("codigo_unimed") = row("codigo_unimed")
                rown("producto") = row("producto")
                rown("producto2") = row("producto2")
                rown("categoria") = row("categoria")
                rown("categoria2") = row("categoria2")
                rown("linea") = row("linea")
                rown("sublinea") = row("sublinea")
                rown("idcategoria") = row("idcategoria")
                ' Example: outflows of 10 and 5 and an inflow of 3 give 12, stored in both resumen
                ' and cantidad.
                rown("resumen") = s - e
                rown("cantidad") = s - e
                rown("tipo_movimiento") = "3. CONSOLIDADO"
                TB.Rows.Add(rown)
                cod_ite = cod_ite & row("codigo_producto") & ","
            Next
            TB.AcceptChanges()

            ' Every row, including the added ones, gets cajas and botellas; rows with unit code
            ' "04" keep the whole quantity as cajas.
            For Each Fila As DataRow In TB.Rows
                Dim rCJ, rBT As Decimal
                rCJ = 0
                rBT = 0
                If Fila("codigo_unimed") <> "04" Then
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(Fila("codigo_unimed"))
                    ' With no presentations found, cajas and botellas keep the values the query
                    ' returned.
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each Fila2 As DataRow In TBPresentaciones.Rows
                            If Fila2("flag_predeterminado") <> "S" Then
                                ' Example: quantity 50 with factor 12 gives 4.1666, truncated by
                                ' Fix to 4 boxes, and 50 Mod 12 gives 2 bottles; with several
                                ' non-default presentations the last one read decides.
                                rCJ = Fila("cantidad") / Fila2("factor_alm_multiplica_por")
                                rBT = Fila("cantidad") Mod Fila2("factor_alm_multiplica_por")
                            End If
                        Next
                        Fila("cajas") = Fix(rCJ)
                        Fila("botellas") = rBT
                    End If
                Else
                    Fila("cajas") = Fila("cantidad")
                    Fila("botellas") = 0
                End If
            Next
            TB.AcceptChanges()
        Catch ex As Exception
            ' TB may be left half built; hilo_fin shows the message and does not bind it.
            msje_error = ex.Message
            Return
        End Try


    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, after hilo_inicio has finished.
    ''' </summary>
    Sub hilo_fin()
        btnActualizar.Enabled = True

        ' On failure datos turns false, blocking printing, and the grid keeps its previous source.
        If msje_error <> "" Then
            datos = False
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            Return
        End If

        PivotGridControl1.DataSource = TB
        ' This flag allows printing only while the latest load has succeeded.
        datos = True


    End Sub

    Private Sub BackgroundWorker1_DoWork( _
        ByVal sender As Object, _
        ByVal e As System.ComponentModel.DoWorkEventArgs) _
        Handles BackgroundWorker1.DoWork
        hilo_inicio()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted( _
        ByVal sender As Object,
        ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
        Handles BackgroundWorker1.RunWorkerCompleted
        ' The form may already be closed when the worker finishes, as the exit handler can close
        ' it during a load, so its controls are not touched.
        If Me.IsDisposed OrElse Me.Disposing Then Return
        hilo_fin()

    End Sub


    Private Sub btnExpotar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExpotar.ItemClick
        validar()
        exportar()
    End Sub
    Sub exportar()
        ' GetTempFileName creates an empty temporary file; the suffix makes a separate name, which
        ' the grid writes and Process.Start opens with its associated program.
        Dim nombre_archivo As String = My.Computer.FileSystem.GetTempFileName & "_Analisis de distribucion.xls"
        PivotGridControl1.ExportToXls(nombre_archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(nombre_archivo)
    End Sub
    Private Sub cboVendedores_Actualizado(Valor As String) Handles cboVendedores.Actualizado
        ' The OD combo is limited to orders in state '06' of the selected salesperson.
        If cboVendedores.Codigo <> 0 Or cboVendedores.Codigo <> Nothing Then
            cboOrdenDistribucion.Filtro = "a.codigo_estado='06' and a.idvendedor=" & CLng(cboVendedores.Codigo)
        End If
    End Sub


    Private Sub btnAprobar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAprobar.ItemClick
        validar()
        ' Approval stops here when either selection is empty.
        If cboVendedores.Codigo = Nothing Or cboOrdenDistribucion.Codigo = Nothing Then Return
        Dim msje As New Mensaje_Confirmacion
        msje.Titulo = "Análisis de Liquidación"
        msje.Mensaje = "¿Esta seguro de aprobar la OD N° : " + cboOrdenDistribucion.Descripcion + "?"
        msje.ShowDialog()
        If msje.Respuesta Then
            ' On success the button is disabled so this screen cannot approve the same OD again.
            If OrdenDistribucion_BL.aprobacionLogisticaOD(cboOrdenDistribucion.Codigo) Then
                AlertControl1.Show(Me, "Éxito", "Se aprobó la OD N° : " + cboOrdenDistribucion.Descripcion + " ", "", My.Resources.ok)
                btnAprobar.Enabled = False
            End If
        End If
    End Sub

    Private Sub cboOrdenDistribucion_Actualizado(Valor As String) Handles cboOrdenDistribucion.Actualizado

        If cboOrdenDistribucion.Codigo <> Nothing Then
            ' Reads the first row of the combo's table; a null flag counts as "N", and only "S"
            ' disables approval before the load starts.
            If IIf(IsDBNull(cboOrdenDistribucion.Tabla.Rows(0)("flag_logistica")), "N", cboOrdenDistribucion.Tabla.Rows(0)("flag_logistica")) = "S" Then
                btnAprobar.Enabled = False
            Else
                btnAprobar.Enabled = True
            End If
            actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Builds one report row per product from TB, with heading fields from the application settings
    ''' and the selected OD.
    ''' </summary>
    Private Sub btnImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImprimir.ItemClick
        validar()
        If Not datos Then
            AlertControl1.Show(Me, "Proceso denegado", "No se encontraron datos en la grilla.", "", My.Resources.problema)
            Return
        End If
        Dim ds As New DataSet
        Dim i As Integer = 0
        Dim cod_prod As String = ""
        Dim existe As Boolean = False
        ' The returned DataSet supplies the empty first table whose columns the report expects.
        ds = Rpt_Logistica_BL.analisisLiquidacion
        Dim tsalida1, tsalida2, tsaldo1, tsaldo2 As Integer
        For Each row As DataRow In TB.Rows
            Dim fila As DataRow = ds.Tables(0).NewRow
            fila("empresa_rs") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
            fila("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
            fila("iddistribucion") = cboOrdenDistribucion.Codigo
            fila("observacion") = cboOrdenDistribucion.Tabla.Rows(0)("observaciones")
            fila("fecha_distribucion") = cboOrdenDistribucion.Tabla.Rows(0)("fecha_emision")
            fila("vendedor") = cboVendedores.Descripcion
            fila("numero_documento") = row("numero_documento")
            fila("codigo_barras") = row("codigo_barras")
            fila("zona") = cboOrdenDistribucion.Tabla.Rows(0)("zona")
            ' A product already added to the report table is skipped, and existe is reset for the
            ' next TB row.
            For Each rowp As DataRow In ds.Tables(0).Select("codigo_producto='" & row("codigo_producto") & "'")
                existe = True

            Next
            If existe Then
                existe = False
                Continue For
            End If
            ' All TB rows of the product, outflow, inflow and consolidated, are merged into the
            ' same report row, each kind in its own pair of columns, with nulls counted as 0.
            For Each rowp As DataRow In TB.Select("codigo_producto='" & row("codigo_producto") & "'")

                fila("categoria") = rowp("idcategoria") & " - " & rowp("categoria")
                fila("linea") = rowp("linea")
                fila("codigo_producto") = rowp("codigo_producto")
                fila("producto") = rowp("producto2")
                fila("unidad_medida") = rowp("unidad_medida")

                Select Case rowp("tipo_movimiento")
                    Case "1. SALIDA"
                        fila("cajas_salida") = IIf(IsDBNull(fila("cajas_salida")), 0, fila("cajas_salida")) + Val(rowp("cajas"))
                        fila("botellas_salida") = IIf(IsDBNull(fila("botellas_salida")), 0, fila("botellas_salida")) + rowp("botellas")
                        tsalida1 = tsalida1 + fila("cajas_salida")
                        tsalida2 = tsalida2 + fila("botellas_salida")
                    Case "2. INGRESO"
                        fila("cajas_entrada") = IIf(IsDBNull(fila("cajas_entrada")), 0, fila("cajas_entrada")) + rowp("cajas")
                        fila("botellas_entrada") = IIf(IsDBNull(fila("botellas_entrada")), 0, fila("botellas_entrada")) + rowp("botellas")
                        tsalida1 = tsalida1 + fila("cajas_entrada")
                        tsalida2 = tsalida2 + fila("botellas_entrada")
                    Case "3. CONSOLIDADO"
                        fila("cajas_saldo") = IIf(IsDBNull(fila("cajas_saldo")), 0, fila("cajas_saldo")) + rowp("cajas")
                        fila("botellas_saldo") = IIf(IsDBNull(fila("botellas_saldo")), 0, fila("botellas_saldo")) + rowp("botellas")
                        tsaldo1 = tsaldo1 + fila("cajas_saldo")
                        tsaldo2 = tsaldo2 + fila("botellas_saldo")
                End Select
            Next
            cod_prod = row("codigo_producto")
            ds.Tables(0).Rows.Add(fila)
        Next
        ds.Tables(0).AcceptChanges()


        ' The report gets the built DataSet and a connection string from Conexion before the
        ' preview opens.
        Dim rpt As New Reportes.Win.RPTAnalisisLiquidacion
        rpt.SqlConnection1.ConnectionString = Conexion()
        rpt.DataSource = ds
        rpt.ShowPreview()

    End Sub


    ''' <summary>
    ''' During a load only a Yes answer requests cancellation and closes the form; No or Cancel
    ''' keeps it open.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
                Me.Close()
            End If
        Else
            Me.Close()
        End If

    End Sub

End Class
