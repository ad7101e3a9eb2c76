' Runs a date-filtered Kardex_BL query on a background worker and splits each row's quantity into
' whole boxes and loose bottles. It adds one balance row per product and order, then shows
' everything in a pivot grid. actualizar starts the worker, DoWork runs hilo_inicio off the UI
' thread, and RunWorkerCompleted calls hilo_fin to bind TB or report msje_error. The worker writes
' TB, TBPresentaciones, filtro and msje_error, which are read afterwards, so only one run may be
' active, which actualizar enforces through IsBusy.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Public Class AnalisisDistribucion
    ''' <summary>
    ''' Result table: hilo_inicio fills it, the balance rows are merged into it, and hilo_fin makes
    ''' it the pivot grid's data source.
    ''' </summary>
    Dim TB As DataTable
    Dim TBPresentaciones As DataTable
    ''' <summary>
    ''' Empty means success; hilo_inicio stores the exception message here instead of letting it
    ''' escape the worker, and hilo_fin reads it on the UI thread.
    ''' </summary>
    Dim msje_error As String
    Dim datos As Boolean = False
    Dim filtro As String

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    ''' <summary>
    ''' The IsBusy check refuses a second run, because a concurrent hilo_inicio would overwrite the
    ''' shared tables; the button stays disabled until hilo_fin re-enables it.
    ''' </summary>
    Sub actualizar()
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        btnActualizar.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub hilo_inicio()
        msje_error = ""
        Try
            ' The filter is plain text built from the first eight characters of
            ' Definiciones.MiFecha for each date editor and passed to the business layer, where
            ' BETWEEN makes both bounds inclusive.
            filtro = " a.fecha between  '" + Definiciones.MiFecha(deDesde.EditValue).ToString().Substring(0, 8) + "' and '" +
                Definiciones.MiFecha(deHasta.EditValue).ToString().Substring(0, 8) + "'"
            TB = Kardex_BL.analisisLiquidacionPorOD(0, filtro)
            For Each DRP As DataRow In TB.Rows
                Dim cajas, botellas As Decimal
                cajas = 0
                botellas = 0
                ' Rows whose unit code is "04" take the quantity as boxes with no bottles. Other
                ' rows are split using the unit's presentations, and when the unit has none, the
                ' row's cajas and botellas stay as the query returned them.
                If DRP.Item("codigo_unimed") <> "04" Then
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(DRP.Item("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each DR As DataRow In TBPresentaciones.Rows
                            ' Boxes and bottles are both overwritten, so the last such
                            ' presentation decides them. Example:
                            ' cantidad 30 with factor 12 gives 2.5 boxes and 6 bottles.
                            If DR.Item("flag_predeterminado") <> "S" Then
                                cajas = (DRP.Item("cantidad") / DR.Item("factor_alm_multiplica_por"))
                                botellas = DRP.Item("cantidad") Mod DR.Item("factor_alm_multiplica_por")
                            End If
                        Next
                        ' Fix truncates toward zero, so 2.5 becomes 2 boxes while the remainder
                        ' stays in botellas.
                        DRP.Item("cajas") = Fix(cajas)
                        DRP.Item("botellas") = botellas

                    End If
                Else
                    DRP.Item("cajas") = DRP.Item("cantidad")
                    DRP.Item("botellas") = 0
                End If
            Next
            TB.AcceptChanges()

            Dim codigos_product As String = ""
            Dim iddistr As String = ""


            Dim xcont As Integer = 0


            ' The same query with an empty filter is run only for its column layout; its rows are
            ' cleared so TBLiqui starts empty with TB's schema.
            Dim TBLiqui As DataTable = New DataTable
            TBLiqui = Kardex_BL.analisisLiquidacionPorOD(0, "")
            TBLiqui.Rows.Clear()


            ' The outer loop visits every row, so an order with several rows is revisited; the
            ' product and order lists below keep each pair from producing more than one balance
            ' row.
            For Each DRPRI As DataRow In TB.Rows

                For Each DRPRISALIDA As DataRow In TB.Select("tipo_movimiento='1. SALIDA' and iddistribucion=" & DRPRI.Item("iddistribucion"))

                    xcont = xcont + 1
                    Dim cajas, botellas As Integer
                    cajas = 0
                    botellas = 0
                    ' xcont counts outgoing rows across all outer passes; the first one cannot be
                    ' a repeat because the lists are still empty.
                    If xcont >= 2 Then
                        codigos_product = codigos_product.Substring(0, codigos_product.Length)
                        ' These two lists run in parallel, so index cc pairs a product with its
                        ' order. The trailing comma leaves an empty last item, so the order is compared as text.
                        Dim codigos_prod2 As String() = codigos_product.Split(",")
                        Dim iddis2 As String() = iddistr.Split(",")

                        Dim ya As Boolean = False

                        For cc = 0 To codigos_prod2.Count - 1
                            If codigos_prod2(cc) = DRPRISALIDA.Item("codigo_producto") And
                                iddis2(cc) = CStr(DRPRISALIDA.Item("iddistribucion")) Then
                                ya = True
                            End If
                        Next
                        If ya = True Then
                            Continue For
                        End If
                    End If



                    ' Worked case without returns: outgoing rows of 2 boxes plus 6 bottles and 2
                    ' boxes plus 0 bottles give cajascons 4, botellascons -6 and botellassalida 6.
                    ' With no INGRESO rows, cajas and botellas stay 0, so cajas becomes 4 and the
                    ' adjustment below turns it into 5 boxes and 6 bottles, which CONSOLIDADO
                    ' shows as 4 and 6.
                    Dim cajascons, botellascons, botellassalida As Integer
                    cajascons = 0
                    botellascons = 0
                    botellassalida = 0
                    For Each DRPRISALIDAREP As DataRow In TB.Select("tipo_movimiento='1. SALIDA' and codigo_producto='" & DRPRISALIDA.Item("codigo_producto") & "' and iddistribucion=" & DRPRI.Item("iddistribucion"))
                        cajascons += DRPRISALIDAREP.Item("cajas")
                        botellascons -= DRPRISALIDAREP.Item("botellas")
                        botellassalida += DRPRISALIDAREP.Item("botellas")
                    Next
                    For Each DRP5 As DataRow In TB.Select("tipo_movimiento='2. INGRESO' and codigo_producto='" & DRPRISALIDA.Item("codigo_producto") & "' and iddistribucion=" & DRPRI.Item("iddistribucion"))
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(DRP5.Item("codigo_unimed"))
                        Dim FACTOR As Integer = 0
                        ' FACTOR ends as the factor of the last presentation flagged 'N', or 0
                        ' when there is none.
                        For Each DRPREN As DataRow In TBPresentaciones.Select("flag_predeterminado='N'")
                            FACTOR = DRPREN("factor_alm_multiplica_por")
                        Next

                        cajas = cajas + DRP5.Item("cajas")
                        ' With returned loose bottles, botellas is recomputed from FACTOR, the
                        ' bottles that went out and its previous value; for example FACTOR 12, 3
                        ' returned, 6 out and 0 before give 12 - 3 + 6 - 0 = 15. Otherwise the
                        ' returned bottle count, zero or less, is subtracted.
                        If DRP5.Item("botellas") > 0 Then
                            botellas = FACTOR - DRP5.Item("botellas") + botellassalida - botellas
                        Else

                            botellas = botellas - DRP5.Item("botellas")
                        End If
                    Next
                    ' cajas holds the boxes returned at this point, so the balance is boxes out
                    ' minus boxes back.
                    cajas = cajascons - cajas

                    ' With no loose bottles back, the balance keeps the loose bottles that went out,
                    ' with one box more, since CONSOLIDADO takes one box off when bottles remain.
                    If botellas = 0 And botellascons < 0 Then
                        cajas = cajas + 1
                        botellas = -botellascons
                    End If


                    ' Each SALDOS row copies the descriptive columns of the first outgoing row for
                    ' its product and order, plus the computed cajas and botellas.
                    Dim dr_liqui As DataRow = TBLiqui.NewRow
                    dr_liqui.Item("iddistribucion") = DRPRISALIDA.Item("iddistribucion")
                    dr_liqui.Item("estado_od") = DRPRISALIDA.Item("estado_od")
                    dr_liqui.Item("codigo_producto") = DRPRISALIDA.Item("codigo_producto")
                    dr_liqui.Item("unidad_medida") = DRPRISALIDA.Item("unidad_medida")
                    dr_liqui.Item("producto") = DRPRISALIDA.Item("producto")
                    dr_liqui.Item("categoria") = DRPRISALIDA.Item("categoria")
                    dr_liqui.Item("idcategoria") = DRPRISALIDA.Item("idcategoria")
                    dr_liqui.Item("linea") = DRPRISALIDA.Item("linea")
                    dr_liqui.Item("sublinea") = DRPRISALIDA.Item("sublinea")
                    dr_liqui.Item("cajas") = cajas
                    dr_liqui.Item("botellas") = botellas
                    dr_liqui.Item("tipo_movimiento") = "3. SALDOS"
                    dr_liqui.Item("vendedor") = DRPRISALIDA.Item("vendedor")
                    dr_liqui.Item("persona") = DRPRISALIDA.Item("persona")
                    dr_liqui.Item("tipo_documento") = DRPRISALIDA.Item("tipo_documento")
                    dr_liqui.Item("fecha_emision") = DRPRISALIDA.Item("fecha_emision")
                    dr_liqui.Item("numero_documento") = DRPRISALIDA.Item("numero_documento")
                    TBLiqui.Rows.Add(dr_liqui)

                    ' Recording the pair after adding the row makes any later outgoing row of the
                    ' same product and order skip to the next one.
                    codigos_product = codigos_product & DRPRISALIDA.Item("codigo_producto") & ","
                    iddistr = iddistr & DRPRISALIDA.Item("iddistribucion") & ","

                Next
                ' After AcceptChanges the SALDOS rows are unchanged rows, so Remove below deletes
                ' them outright and only CONSOLIDADO rows remain. Select returns an array, so
                ' adding and removing rows inside the loop does not disturb it.
                TBLiqui.AcceptChanges()
                For Each DRS As DataRow In TBLiqui.Select("tipo_movimiento='3. SALDOS'")

                    Dim dr_liqui As DataRow = TBLiqui.NewRow
                    dr_liqui.Item("iddistribucion") = DRS.Item("iddistribucion")
                    dr_liqui.Item("tipo_movimiento") = "3. CONSOLIDADO"
                    dr_liqui.Item("codigo_producto") = DRS.Item("codigo_producto")
                    dr_liqui.Item("unidad_medida") = DRS.Item("unidad_medida")
                    dr_liqui.Item("producto") = DRS.Item("producto")
                    dr_liqui.Item("categoria") = DRS.Item("categoria")
                    dr_liqui.Item("linea") = DRS.Item("linea")
                    dr_liqui.Item("sublinea") = DRS.Item("sublinea")
                    dr_liqui.Item("idcategoria") = DRS.Item("idcategoria")

                    ' For the four listed categories one box is taken off when loose bottles
                    ' remain; rows of any other category get no cajas or botellas set.
                    If DRS.Item("categoria") = "CERVEZA" Then
                        dr_liqui.Item("cajas") = DRS.Item("cajas") - IIf(DRS.Item("botellas") > 0, 1, 0)
                        dr_liqui.Item("botellas") = DRS.Item("botellas")
                    ElseIf DRS.Item("categoria") = "MALTA" Then
                        dr_liqui.Item("cajas") = DRS.Item("cajas") - IIf(DRS.Item("botellas") > 0, 1, 0)
                        dr_liqui.Item("botellas") = DRS.Item("botellas")
                    ElseIf DRS.Item("categoria") = "REFRESCANTE" Then
                        dr_liqui.Item("cajas") = DRS.Item("cajas") - IIf(DRS.Item("botellas") > 0, 1, 0)
                        dr_liqui.Item("botellas") = DRS.Item("botellas")
                    ElseIf DRS.Item("categoria") = "ENVASES" Then
                        dr_liqui.Item("cajas") = DRS.Item("cajas") - IIf(DRS.Item("botellas") > 0, 1, 0)
                        dr_liqui.Item("botellas") = DRS.Item("botellas")
                    End If

                    TBLiqui.Rows.Add(dr_liqui)
                    TBLiqui.Rows.Remove(DRS)
                Next

                TB.AcceptChanges()
            Next
            ' Merge appends the CONSOLIDADO rows to TB, which shares TBLiqui's schema. An
            ' exception anywhere above leaves msje_error set and TB possibly partly processed.
            TB.Merge(TBLiqui)
        Catch ex As Exception
            msje_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread from RunWorkerCompleted; the button is re-enabled first so a failed
    ''' run can be retried.
    ''' </summary>
    Sub hilo_fin()
        btnActualizar.Enabled = True
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            Exit Sub
        End If
        PivotGridControl1.DataSource = TB
        datos = True
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Skips hilo_fin if the form was closed while the worker ran, such as after btnSalir, so
        ' no disposed control is touched.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        hilo_fin()
    End Sub

    Private Sub btnExpotar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpotar.ItemClick
        exportar()
    End Sub
    Sub exportar()
        ' GetTempFileName creates an empty temp file; appending the suffix yields a separate path
        ' with the .xls extension, which Process.Start then opens with its associated program.
        Dim sFile As String = My.Computer.FileSystem.GetTempFileName() + "_Analisis de distribucion.xls"

        PivotGridControl1.ExportToXls(sFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(sFile)
    End Sub
    Private Sub AnalisisDistribucion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub inicio()

        ' The default range runs from the first day of the current month to now.
        deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
        deHasta.EditValue = Now
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        If BackgroundWorker1.IsBusy = True Then
            ' Only a Yes answer requests cancellation and closes; No or Cancel leaves the form
            ' open and the query running.
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
                Close()
            End If
        Else
            Close()
        End If

    End Sub
End Class
