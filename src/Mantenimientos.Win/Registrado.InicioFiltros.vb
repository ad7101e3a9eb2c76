' Builds and runs a filtered two-tab listing of pending balances, one grid per side (suffixes _P
' and _C). The caller sets the properties before the form loads, because the Load handler calls
' Inicio, which reads them once. Inicio colours the grid rules from TB_Estados, shows or hides
' bands, tabs and project columns, and then calls Actualizar. Actualizar builds the person and
' balance SQL fragments in shared fields, disables the toolbar, and starts BackgroundWorker1.
' DoWork then runs Actualizar_Inicio on a worker thread, and RunWorkerCompleted runs
' Actualizar_Fin after it.
Imports System.Configuration
Imports TelviZo.BusinessEntities.General

Imports TelviZo.BusinessLogic

Partial Public Class Registrado
    Inherits DevExpress.XtraEditors.XtraForm


    Property Filtro_P As String
    Property Filtro_C As String

    ''' <summary>
    ''' When greater than zero, Inicio preloads this value into busProveedor, so the first query is
    ''' already filtered to that person.
    ''' </summary>
    Property IdPersona As Integer
    Property Filas_P As DataRow()
    Property Filas_C As DataRow()

    Property Programa As ePrograma
    ''' <summary>
    ''' Read through its backing field by both Inicio and Actualizar. It chooses which amount bands
    ''' and tabs are visible and which balance condition goes into Saldo_P and Saldo_C. A value that
    ''' matches none of the branches leaves the bands untouched and both conditions empty.
    ''' </summary>
    Property ACuentaSaldo As eACuentaSaldo
    ''' <summary>
    ''' When true, Inicio opens the form on the second tab instead of the first.
    ''' </summary>
    Property Flag_CxC As Boolean

    ''' <summary>
    ''' Copied into rgMoneda during Inicio, so it has to be set before the form loads.
    ''' </summary>
    Property Codigo_Moneda As String

    ''' <summary>
    ''' Asks for confirmation only while a query is running; otherwise the form closes without a
    ''' prompt. Answering Yes requests cancellation and lets the close go on, while No or Cancel
    ''' sets e.Cancel and keeps the form open. CancelAsync only raises a flag, so the running work
    ''' stops only if it checks CancellationPending.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag is set to "0" before closing, so a caller that reads Tag after the form closes can
        ' tell that this exit path was taken.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' CellValueChanging fires while the check editor is still active. Writing the value and
    ''' committing the row at once makes a tick on the "ok" column take effect without the user
    ''' leaving the cell.
    ''' </summary>
    Private Sub BandedGridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView1.CellValueChanging
        If e.Column.FieldName = "ok" Then
            BandedGridView1.SetFocusedValue(e.Value)
            BandedGridView1.UpdateCurrentRow()
        End If
    End Sub

    Private Sub BandedGridView2_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView2.CellValueChanging
        If e.Column.FieldName = "ok" Then
            BandedGridView2.SetFocusedValue(e.Value)
            BandedGridView2.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, not the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised back on the UI thread because the worker is started from a UI
    ''' event, so Actualizar_Fin runs there. It runs whether the work finished, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnMarcarTodo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcarTodo.ItemClick
        Marcar_Todo()
    End Sub

    Private Sub btnDesMarcarTodo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesMarcarTodo.ItemClick
        DesMarcar_Todo()
    End Sub

    Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Inicio()

        Try

            Valida_Usuario()

            ' Each state code is looked up and its first row read with (0). If TB_Estados has no
            ' row for a code, the indexing throws. The Catch below then shows the alert and skips
            ' the rest of the setup, including the first Actualizar. The format-condition indexes
            ' (0 to 5 on BandedGridView1, 0 to 3 on BandedGridView2) must match the order in which
            ' the conditions are defined on each view.
            Dim Filas_Rojo_P As DataRow() = TB_Estados.Select("codigo_estado='09'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(Filas_Rojo_P(0)("id_color"))
            BandedGridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(Filas_Rojo_P(0)("id_color"))

            Dim Filas_MarronC As DataRow() = TB_Estados.Select("codigo_estado='13'")
            BandedGridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(Filas_MarronC(0)("id_color"))

            Dim Filas_MarronP As DataRow() = TB_Estados.Select("codigo_estado='14'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(Filas_MarronP(0)("id_color"))

            Dim Filas_Amarillo As DataRow() = TB_Estados.Select("codigo_estado='12'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(Filas_Amarillo(0)("id_color"))
            BandedGridView2.FormatConditions(2).Appearance.BackColor = Color.FromArgb(Filas_Amarillo(0)("id_color"))

            Dim Filas_VerdeP As DataRow() = TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(Filas_VerdeP(0)("id_color"))
            BandedGridView2.FormatConditions(3).Appearance.BackColor = Color.FromArgb(Filas_VerdeP(0)("id_color"))


            Dim Filas_Plomo_P As DataRow() = TB_Estados.Select("codigo_estado='24'")
            BandedGridView1.FormatConditions(4).Appearance.BackColor = Color.FromArgb(Filas_Plomo_P(0)("id_color"))

            Dim Filas_Plomo_C As DataRow() = TB_Estados.Select("codigo_estado='25'")
            BandedGridView1.FormatConditions(5).Appearance.BackColor = Color.FromArgb(Filas_Plomo_C(0)("id_color"))

            ' AppSettings returns Nothing for a missing key, and Nothing = "S" is False in VB
            ' string comparison, so an absent setting hides both project columns.
            If ConfigurationManager.AppSettings("flag_proyectos") = "S" Then
                colProyecto_P.Visible = True
                colProyecto_C.Visible = True
            Else
                colProyecto_P.Visible = False
                colProyecto_C.Visible = False
            End If

            rgMoneda.EditValue = Codigo_Moneda

            ' The TotalSaldo mode shows the total bands in both grids and keeps both tabs. Each _P
            ' mode changes only the _P bands and hides XtraTabPage2. Each _C mode changes only the
            ' _C bands and hides XtraTabPage1. Exactly one band pair (total, guarantee fund or
            ' detraction) stays visible on the affected side.
            If _ACuentaSaldo = eACuentaSaldo.TotalSaldo Then
                bTS_P.Visible = True
                bTD_P.Visible = True

                bDS_P.Visible = False
                bDD_P.Visible = False
                bFGD_P.Visible = False
                bFGS_P.Visible = False

                bTS_C.Visible = True
                bTD_C.Visible = True

                bDS_C.Visible = False
                bDD_C.Visible = False
                bFGD_C.Visible = False
                bFGS_C.Visible = False


            ElseIf _ACuentaSaldo = eACuentaSaldo.TotalSaldo_P Then
                bTS_P.Visible = True
                bTD_P.Visible = True

                bDS_P.Visible = False
                bDD_P.Visible = False
                bFGD_P.Visible = False
                bFGS_P.Visible = False

                XtraTabPage2.PageVisible = False

            ElseIf _ACuentaSaldo = eACuentaSaldo.FondoGarantia_P Then
                bFGD_P.Visible = True
                bFGS_P.Visible = True

                bTS_P.Visible = False
                bTD_P.Visible = False

                bDS_P.Visible = False
                bDD_P.Visible = False

                XtraTabPage2.PageVisible = False

            ElseIf _ACuentaSaldo = eACuentaSaldo.Detraccion_P Then
                bDS_P.Visible = True
                bDD_P.Visible = True

                bFGD_P.Visible = False
                bFGS_P.Visible = False

                bTS_P.Visible = False
                bTD_P.Visible = False

                XtraTabPage2.PageVisible = False

            ElseIf _ACuentaSaldo = eACuentaSaldo.TotalSaldo_C Then
                bTS_C.Visible = True
                bTD_C.Visible = True

                bDS_C.Visible = False
                bDD_C.Visible = False
                bFGD_C.Visible = False
                bFGS_C.Visible = False

                XtraTabPage1.PageVisible = False

            ElseIf _ACuentaSaldo = eACuentaSaldo.FondoGarantia_C Then
                bFGD_C.Visible = True
                bFGS_C.Visible = True

                bTS_C.Visible = False
                bTD_C.Visible = False

                bDS_C.Visible = False
                bDD_C.Visible = False

                XtraTabPage1.PageVisible = False

            ElseIf _ACuentaSaldo = eACuentaSaldo.Detraccion_C Then
                bDS_C.Visible = True
                bDD_C.Visible = True

                bFGD_C.Visible = False
                bFGS_C.Visible = False

                bTS_C.Visible = False
                bTD_C.Visible = False

                XtraTabPage1.PageVisible = False

            End If

            ' Zero or negative ids leave busProveedor empty, so Actualizar applies no person
            ' filter.
            If _IdPersona > 0 Then
                busProveedor.Codigo = _IdPersona
            End If

            If _Flag_CxC Then
                XtraTabControl1.SelectedTabPage = XtraTabPage2
            End If

            ' Runs the first query automatically, using the filters prepared above.
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Actualizar()

        ' No person filter is applied when the selector's value compares equal to Nothing. The
        ' same happens below when the person is flagged flag_multiple = "S". In both cases the
        ' query covers every person.
        If busProveedor.Codigo = Nothing Then
            Filtro_Auxiliar_P = ""
            Filtro_Auxiliar_C = ""
        Else

            If Persona_BL.Obtener_Variable(busProveedor.Codigo, "flag_multiple", "") = "S" Then
                Filtro_Auxiliar_P = ""
                Filtro_Auxiliar_C = ""
            Else
                ' Matching by identity number is preferred, and the ID is used only when the
                ' number is empty. Single quotes are doubled so the number stays inside its SQL
                ' literal. For example, number 20123 gives "AND c.numero_identidad='20123'" for _P
                ' and "AND b.numero_identidad='20123'" for _C, so each query uses its own alias.
                ' An empty number with person 57 gives "AND a.idpersona='57'" on both sides.
                Dim NumeroIdentidad As String = Persona_BL.Obtener_Variable(busProveedor.Codigo, "numero_identidad", "")
                Filtro_Auxiliar_P = "AND " & IIf(Not NumeroIdentidad = "", "c.numero_identidad='" & Replace(NumeroIdentidad, "'", "''") & "'", "a.idpersona='" & busProveedor.Codigo & "'")
                Filtro_Auxiliar_C = "AND " & IIf(Not NumeroIdentidad = "", "b.numero_identidad='" & Replace(NumeroIdentidad, "'", "''") & "'", "a.idpersona='" & busProveedor.Codigo & "'")
            End If

        End If

        ' Both conditions are cleared first, so a single-side mode leaves the other side
        ' unrestricted by balance. Otherwise a value from an earlier search would carry over.
        Saldo_P = ""
        Saldo_C = ""

        If _ACuentaSaldo = eACuentaSaldo.TotalSaldo Then

            ' The net amount owed is |total| − |guarantee fund| − |detraction|, with detraction
            ' counted as 0 when flag_autodetraccion is 'S'. It is taken in the row's currency,
            ' which comes from codigo_moneda, or from the older moneda column ('S' or NULL → '01',
            ' anything else → '02'). A row is kept only while this exceeds |sum of its
            ' movimiento_provision amounts| after leaving out detraction and guarantee-fund
            ' movements. For example, total 1000, fund 50 and detraction 100 give a net of 850.
            ' Movements of 600 keep the row; movements of 850 drop it.
            Saldo_P = "AND (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "(ABS(ISNULL(a.total_soles,0.0)) - ABS(ISNULL(a.fondo_garantia_soles,0.0)) - (CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.detraccion_soles,0.0)) END)) " & _
                      "ELSE " & _
                      "(ABS(ISNULL(a.total_dolares,0.0)) - ABS(ISNULL(a.fondo_garantia_dolares,0.0)) - (CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.detraccion_dolares,0.0)) END)) END) > (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_soles) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.es_detraccion,'N')<>'S' AND ISNULL(y.flag_fondo_garantia,'N')<>'S'),0.0))) " & _
                      "ELSE " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_dolares) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.es_detraccion,'N')<>'S' AND ISNULL(y.flag_fondo_garantia,'N')<>'S'),0.0))) END)"

            ' The second side uses the same net formula on importe_* columns, compared against
            ' movimiento_documento. The movement sum uses importe_mn when codigo_moneda is '01'
            ' and importe_me otherwise, so a NULL codigo_moneda sums importe_me.
            Saldo_C = "AND (ABS(ISNULL(a.importe_total,0.0)) - ABS(ISNULL(a.importe_fondo_garantia,0.0)) - (CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.importe_detraccion,0.0)) END)) > " & _
                      "(ABS(ISNULL((SELECT CASE WHEN a.codigo_moneda='01' THEN SUM(y.importe_mn) ELSE SUM(y.importe_me) END " & _
                      "FROM movimiento_documento y WHERE y.idtransaccion=a.idtransaccion AND ISNULL(y.flag_detraccion,'N')<>'S' AND ISNULL(y.flag_fondo_garantia,'N')<>'S'),0.0)))"


        ElseIf _ACuentaSaldo = eACuentaSaldo.TotalSaldo_P Then
            ' Identical to the first-side condition of TotalSaldo; Saldo_C stays empty here.
            Saldo_P = "AND (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "(ABS(ISNULL(a.total_soles,0.0)) - ABS(ISNULL(a.fondo_garantia_soles,0.0)) - (CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.detraccion_soles,0.0)) END)) " & _
                      "ELSE " & _
                      "(ABS(ISNULL(a.total_dolares,0.0)) - ABS(ISNULL(a.fondo_garantia_dolares,0.0)) - (CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.detraccion_dolares,0.0)) END)) END) > (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_soles) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.es_detraccion,'N')<>'S' AND ISNULL(y.flag_fondo_garantia,'N')<>'S'),0.0))) " & _
                      "ELSE " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_dolares) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.es_detraccion,'N')<>'S' AND ISNULL(y.flag_fondo_garantia,'N')<>'S'),0.0))) END)"

        ElseIf _ACuentaSaldo = eACuentaSaldo.FondoGarantia_P Then
            ' Only rows flagged with a guarantee fund are kept, and only while the fund amount
            ' exceeds the sum of fund movements. For example, a fund of 50 with 20 already moved
            ' is kept, and with 50 moved it is dropped.
            Saldo_P = "AND ISNULL(a.flag_fondo_garantia,'N')='S' AND (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "ABS(ISNULL(a.fondo_garantia_soles,0.0)) " & _
                      "ELSE " & _
                      "ABS(ISNULL(a.fondo_garantia_dolares,0.0)) END) > (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_soles) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.flag_fondo_garantia,'N')='S'),0.0))) " & _
                      "ELSE " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_dolares) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.flag_fondo_garantia,'N')='S'),0.0))) END)"

        ElseIf _ACuentaSaldo = eACuentaSaldo.Detraccion_P Then
            ' Rows with flag_autodetraccion 'S' have a left side of 0.0. An absolute sum can never
            ' be below zero, so such rows are always excluded in this mode, even when
            ' tiene_detraccion is 'S'.
            Saldo_P = "AND ISNULL(a.tiene_detraccion,'N')='S' AND (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "(CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.detraccion_soles,0.0)) END) " & _
                      "ELSE " & _
                      "(CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.detraccion_dolares,0.0)) END) END) > (CASE WHEN ISNULL(a.codigo_moneda,CASE WHEN ISNULL(a.moneda,'S')='S' THEN '01' ELSE '02' END)='01' THEN " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_soles) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.es_detraccion,'N')='S'),0.0))) " & _
                      "ELSE " & _
                      "(ABS(ISNULL((SELECT SUM(y.importe_dolares) FROM movimiento_provision y WHERE y.idprovision=a.idprovision AND ISNULL(y.es_detraccion,'N')='S'),0.0)))END)"

        ElseIf _ACuentaSaldo = eACuentaSaldo.TotalSaldo_C Then
            ' Identical to the second-side condition of TotalSaldo; Saldo_P stays empty here.
            Saldo_C = "AND (ABS(ISNULL(a.importe_total,0.0)) - ABS(ISNULL(a.importe_fondo_garantia,0.0)) - (CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.importe_detraccion,0.0)) END)) > " & _
                      "(ABS(ISNULL((SELECT CASE WHEN a.codigo_moneda='01' THEN SUM(y.importe_mn) ELSE SUM(y.importe_me) END " & _
                      "FROM movimiento_documento y WHERE y.idtransaccion=a.idtransaccion AND ISNULL(y.flag_detraccion,'N')<>'S' AND ISNULL(y.flag_fondo_garantia,'N')<>'S'),0.0)))"

        ElseIf _ACuentaSaldo = eACuentaSaldo.FondoGarantia_C Then
            ' On this side the fund amount is compared as stored, with no currency choice. Only
            ' the movement sum switches between importe_mn and importe_me.
            Saldo_C = "AND ISNULL(a.flag_fondo_garantia,'N')='S' AND " & _
                      "(ABS(ISNULL(a.importe_fondo_garantia,0.0)) > " & _
                      "(ABS(ISNULL((SELECT CASE WHEN a.codigo_moneda='01' THEN SUM(y.importe_mn) ELSE SUM(y.importe_me) END " & _
                      "FROM movimiento_documento y WHERE y.idtransaccion=a.idtransaccion AND ISNULL(y.flag_fondo_garantia,'N')='S'),0.0))))"

        ElseIf _ACuentaSaldo = eACuentaSaldo.Detraccion_C Then
            ' As on the first side, an autodetraction row compares 0.0 against a non-negative sum,
            ' so it never passes this condition.
            Saldo_C = "AND ISNULL(a.flag_detraccion,'N')='S' AND " & _
                      "((CASE WHEN ISNULL(a.flag_autodetraccion,'N')='S' THEN 0.0 ELSE ABS(ISNULL(a.importe_detraccion,0.0)) END) > " & _
                      "(ABS(ISNULL((SELECT CASE WHEN a.codigo_moneda='01' THEN SUM(y.importe_mn) ELSE SUM(y.importe_me) END " & _
                      "FROM movimiento_documento y WHERE y.idtransaccion=a.idtransaccion AND ISNULL(y.flag_detraccion,'N')='S'),0.0))))"


        End If


        ' Shows the progress item and disables the actions while the query runs. Keeping btnBuscar
        ' disabled matters because RunWorkerAsync throws InvalidOperationException if it is called
        ' while the worker is still busy.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnGrabar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnMarcarTodo.Enabled = False
        btnDesMarcarTodo.Enabled = False

        BackgroundWorker1.RunWorkerAsync()

    End Sub


End Class
