' Builds a filtered, detailed report of transfers and shows it in a DevExpress grid, loading the
' data on a background worker. On load, the form fills the filter lookups. The search or refresh
' button locks the filters and toolbar and starts hiloDatos. Its DoWork turns the filter values
' into a SQL condition string on the UI thread and passes it to Interfaces_BL. RunWorkerCompleted
' unlocks the controls and then either shows the error or binds the rows and sets column totals.
' The fields TB and msg_error carry the result and any error from the worker thread to the
' completion step.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns

Public Class AnalisisTRFDetallado

    ''' <summary>
    ''' Holds the rows returned by the last query. It is replaced only when the query runs without
    ''' error, and it is bound to the grid only in actualizar_fin.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' An empty string means no error. It is set on the worker thread by filter validation or by an
    ''' exception, and actualizar_fin shows it and then clears it.
    ''' </summary>
    Private msg_error As String = ""
    Private BLInterfaces As New Interfaces_BL

    ''' <summary>Inicio</summary>
    Public Sub inicio()
        ' The default emission range runs from the first day of the current month to today. For
        ' example, on the 17th it covers days 1 through 17.
        deFechaInicioEmision.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFinEmision.EditValue = New Date(Now.Year, Now.Month, Now.Day)

        cboTipoTransferencia.Properties.DataSource = Reposiciones_BL.Lista_CB_Tipo_Transferencias_ReporteAnalisis()
        cboTipoTransferencia.ForeColor = Color.Black

        cboAlmacenOrigen.Properties.DataSource = Almacen_BL.Lista_CB_AnalisisTRF()
        cboAlmacenDestino.Properties.DataSource = Almacen_BL.Lista_CB_AnalisisTRF()
        cboEstado.Properties.DataSource = Reposiciones_BL.Lista_CB_Estados_Transferencias_ReporteAnalisis()
        cboAlmacenOrigen.ForeColor = Color.Black
        cboAlmacenDestino.ForeColor = Color.Black
        cboEstado.ForeColor = Color.Black

        ' rol
        Dim dt As DataTable
        Dim dr As DataRow

        ' Builds the dispatch-day options in code, in order from Monday to Sunday. "rol" is the
        ' text shown. The value bound to each checked item is inserted after "F." in the filter
        ' built by actualizar_inicio, so it has to be valid in that query.
        dt = New DataTable
        dt.Columns.Add("flag", GetType(String))
        dt.Columns.Add("rol", GetType(String))

        dr = dt.NewRow
        dr("flag") = "FLAG_LUNES"
        dr("rol") = "LUNES"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("flag") = "FLAG_MARTES"
        dr("rol") = "MARTES"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("flag") = "FLAG_MIERCOLES"
        dr("rol") = "MIÉRCOLES"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("flag") = "FLAG_JUEVES"
        dr("rol") = "JUEVES"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("flag") = "FLAG_VIERNES"
        dr("rol") = "VIERNES"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("flag") = "FLAG_SABADO"
        dr("rol") = "SÁBADO"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("flag") = "FLAG_DOMINGO"
        dr("rol") = "DOMINGO"
        dt.Rows.Add(dr)

        dt.AcceptChanges()

        cboRolDespacho.Properties.DataSource = dt

    End Sub

    Public Sub nuevo()
    End Sub

    Public Sub editar()
    End Sub

    Public Sub anular()
    End Sub

    Public Sub eliminar()
    End Sub

    Public Sub exportar()
        Dim archivoExcel As String
        ' GetTempFileName returns a new temporary path. Appending "_datos.xlsx" gives a distinct
        ' name with an xlsx extension, so Process.Start opens the file with whatever program is
        ' registered for that extension.
        archivoExcel = My.Computer.FileSystem.GetTempFileName() & "_datos.xlsx"

        gvPrincipal.ExportToXlsx(archivoExcel)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivoExcel)
    End Sub

    Public Sub auditoria()
        ' The audit id is read from the idauditoria cell of the focused row. When there is no
        ' value, for example because no row is focused, a warning is shown instead.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria")))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>Salir</summary>
    ''' <remarks></remarks>
    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' The progress bar is shown and the controls are locked before the worker starts. This
        ' stops the user from changing filters or starting a second run while it is busy, since
        ' RunWorkerAsync throws if the worker is already running.
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

#Region "Metodos Privados"

    ''' <summary>Bloquea / desbloquea los botones de acuerdo al estado</summary>
    ''' <param name="sw"></param>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        ' Only direct children of GroupControl1 are visited. The loop variables are untyped, so
        ' Enabled and Tag are set and read through late binding.
        Dim ctrl
        For Each ctrl In GroupControl1.Controls
            If (TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit) Or _
                (TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton) Or _
                (TypeOf ctrl Is DevExpress.XtraEditors.DateEdit) Or _
                (TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit) Or _
                (TypeOf ctrl Is DevExpress.XtraEditors.TextEdit) Then
                ctrl.enabled = sw
            End If
            If (TypeOf ctrl Is UC_Buscador_Nuevo) Then
                ctrl.enabled = sw
            End If
        Next

        Dim ctrl2
        For Each ctrl2 In BarManager1.Items
            If TypeOf ctrl2 Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Only large toolbar buttons with no Tag, or an empty Tag, are toggled. Giving a
                ' button any Tag keeps it unchanged during loading.
                If ctrl2.tag = "" Then
                    ctrl2.enabled = sw
                End If
            End If
        Next
    End Sub


    '''''''''''''''''''''''''''''''''''' BACKGROUNDWORKER '''''''''''''''''''''''''''''''''''''''''''
    Public Sub actualizar_inicio()

        Try
            ' Every fragment added below starts with " AND ", so the finished string can follow
            ' other conditions in the query.
            Dim condicion_cab As String = ""

            ' This method runs on the worker thread, but the filter controls must be read on the
            ' UI thread. Invoke therefore runs the whole build there and blocks until it finishes.
            ' The lambda updates the local condicion_cab, so its final value is available after
            ' the call.
            Me.Invoke(New Action(Sub()
            ' When a TRF number is entered, only that IDREPOSICION is matched and every other
            ' filter is ignored. Otherwise the emission date range is always applied.
            If txtTrf.EditValue = Nothing Or txtTrf.EditValue = "" Then
                'trf
                condicion_cab = condicion_cab + " AND ( CAST ( A.FECHA_EMISION AS DATE ) BETWEEN '" & deFechaInicioEmision.EditValue & "' AND '" & deFechaFinEmision.EditValue & "') "
                'tipo
                If cboTipoTransferencia.EditValue = "" Or cboTipoTransferencia.EditValue = Nothing Then
                Else
                    ' The lookup's EditValue is pasted directly inside IN ( ). It therefore has to
                    ' be a comma-separated list of ids; for example, "3, 5" produces IN ( 3, 5).
                    condicion_cab = condicion_cab + " AND A.IDTIPO IN ( " & cboTipoTransferencia.EditValue & ") "
                End If
                'Almacen Origen
                If cboAlmacenOrigen.EditValue = "" Or cboAlmacenOrigen.EditValue = Nothing Then
                Else
                    condicion_cab = condicion_cab + " AND A.IDALMACEN_ORIGEN IN ( " & cboAlmacenOrigen.EditValue & ") "
                End If
                'Almacen Destino
                If cboAlmacenDestino.EditValue = "" Or cboAlmacenDestino.EditValue = Nothing Then
                Else
                    condicion_cab = condicion_cab + " AND A.IDALMACEN_DESTINO IN ( " & cboAlmacenDestino.EditValue & ") "
                End If
                'Estado
                If cboEstado.EditValue = "" Or cboEstado.EditValue = Nothing Or cboEstado.EditValue = "0" Then
                Else
                    ' For the status filter, "0" is also treated as no filter, in addition to
                    ' empty or Nothing.
                    condicion_cab = condicion_cab + " AND A.CODIGO_ESTADO IN ( " & cboEstado.EditValue & ") "
                End If

                'rol despacho
                If cboRolDespacho.EditValue = "" Or cboRolDespacho.EditValue = Nothing Or cboRolDespacho.EditValue = "0" Then
                Else
                    ' The checked days are counted first to choose the format. One day gives a
                    ' single equality. Several days give a parenthesised OR group. None adds
                    ' nothing.
                    Dim cont As Integer = 0
                    For i As Integer = cboRolDespacho.Properties.Items.Count - 1 To 0 Step -1
                        If cboRolDespacho.Properties.Items(i).CheckState = CheckState.Checked Then
                            cont = cont + 1
                        End If
                    Next

                    If cont = 0 Then
                    ElseIf cont = 1 Then
                        For i As Integer = cboRolDespacho.Properties.Items.Count - 1 To 0 Step -1
                            If cboRolDespacho.Properties.Items(i).CheckState = CheckState.Checked Then
                                condicion_cab = condicion_cab + " AND F." & cboRolDespacho.Properties.Items(i).Value & " = 'S' "
                            End If
                        Next
                    Else
                        ' The items are walked from last to first. With Monday and Friday checked,
                        ' this produces "AND ( F.<Friday value> = 'S' OR F.<Monday value> = 'S'
                        ' )".
                        condicion_cab = condicion_cab + " AND ( F."
                        For i As Integer = cboRolDespacho.Properties.Items.Count - 1 To 0 Step -1
                            If cboRolDespacho.Properties.Items(i).CheckState = CheckState.Checked Then
                                condicion_cab = condicion_cab + cboRolDespacho.Properties.Items(i).Value & " = 'S' "
                                ' cont now counts the checked items still to be written. When it
                                ' reaches 0, the last term has been added and no trailing OR is
                                ' written.
                                cont = cont - 1
                                If cont <> 0 Then
                                    condicion_cab = condicion_cab + " OR F."
                                End If
                            End If
                        Next
                        condicion_cab = condicion_cab + " ) "
                    End If
                End If


                ' Each of the four optional date ranges needs both ends or neither. If only one
                ' end is set, msg_error is set and Exit Sub ends just this lambda, not
                ' actualizar_inicio.
                If IsDate(deFechaInicioCreacionG.EditValue) = False Then
                Else
                    If IsDate(deFechaFinCreacionG.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha Creación Guía Fin"
                        Exit Sub
                    End If
                End If


                If IsDate(deFechaFinCreacionG.EditValue) = False Then
                Else
                    If IsDate(deFechaInicioCreacionG.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha Creación Guía Inicio"
                        Exit Sub
                    End If
                End If

                'Fechca Creación Guía
                If IsDate(deFechaInicioCreacionG.EditValue) And IsDate(deFechaFinCreacionG.EditValue) Then
                    ' The guide creation date is filtered only when both dates are valid.
                    condicion_cab = condicion_cab + " AND CAST( G.FECHA_CREACION AS DATE ) BETWEEN '" & deFechaInicioCreacionG.EditValue & "' AND '" & deFechaFinCreacionG.EditValue & "' "
                End If

                If IsDate(deFechaInicioRecepcion.EditValue) = False Then
                Else
                    If IsDate(deFechaFinRecepcion.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha Recepción Torbetor Fin"
                        Exit Sub
                    End If
                End If

                If IsDate(deFechaFinRecepcion.EditValue) = False Then
                Else
                    If IsDate(deFechaInicioRecepcion.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha Recepción Torbetor Inicio"
                        Exit Sub
                    End If
                End If

                'Fechca Recepcion
                If IsDate(deFechaInicioRecepcion.EditValue) And IsDate(deFechaFinRecepcion.EditValue) Then
                    condicion_cab = condicion_cab + " AND CAST ( H.FECHA AS DATE ) BETWEEN '" & deFechaInicioRecepcion.EditValue & "' AND '" & deFechaFinRecepcion.EditValue & "' "
                End If

                If IsDate(deFechaInicioGuiaD.EditValue) = False Then
                Else
                    If IsDate(deFechaFinGuiaD.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha Guía Destino Fin"
                        Exit Sub
                    End If
                End If

                If IsDate(deFechaFinGuiaD.EditValue) = False Then
                Else
                    If IsDate(deFechaInicioGuiaD.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha Guía Destino Inicio"
                        Exit Sub
                    End If
                End If

                'Fechca Guía Destino:
                If IsDate(deFechaInicioGuiaD.EditValue) And IsDate(deFechaFinGuiaD.EditValue) Then
                    ' A row matches the destination guide range if either the L date or the O date
                    ' falls inside it.
                    condicion_cab = condicion_cab + " AND ( CAST ( L.FECHA AS DATE ) BETWEEN '" & deFechaInicioGuiaD.EditValue & "' AND '" & deFechaFinGuiaD.EditValue & "' OR CAST ( O.FECHA AS DATE ) BETWEEN '" & deFechaInicioGuiaD.EditValue & "' AND '" & deFechaFinGuiaD.EditValue & "' ) "
                End If

                If IsDate(deFechaInicioPE.EditValue) = False Then
                Else
                    If IsDate(deFechaFinPE.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha P.E. Destino Fin"
                        Exit Sub
                    End If
                End If

                If IsDate(deFechaFinPE.EditValue) = False Then
                Else
                    If IsDate(deFechaInicioPE.EditValue) = False Then
                        msg_error = "Debe ingresar también la Fecha P.E. Destino Inicio"
                        Exit Sub
                    End If
                End If

                'Fechca P.E. Destino:
                If IsDate(deFechaInicioPE.EditValue) And IsDate(deFechaFinPE.EditValue) Then
                    ' Like the guide destination range, a row matches if either the N date or the
                    ' Q date falls inside the range.
                    condicion_cab = condicion_cab + " AND ( CAST ( N.FECHA AS DATE ) BETWEEN '" & deFechaInicioPE.EditValue & "' AND '" & deFechaFinPE.EditValue & "' OR CAST ( Q.FECHA AS DATE ) BETWEEN '" & deFechaInicioPE.EditValue & "' AND '" & deFechaFinPE.EditValue & "' ) "
                End If

            Else

                ' CLng throws for text that is not numeric. Invoke passes that exception back to
                ' this thread, so the Catch below turns it into msg_error.
                condicion_cab = condicion_cab + " AND A.IDREPOSICION = " & CLng(txtTrf.EditValue) & " "

            End If


            End Sub))
            ' Because Exit Sub inside the lambda only leaves the lambda, this check is what skips
            ' the query when validation has failed.
            If msg_error <> "" Then Exit Sub

            TB = BLInterfaces.traerInterfacesDetallado(condicion_cab)
        Catch ex As Exception
            ' Any failure, whether from the Invoke block or the business call, is reported through
            ' msg_error rather than raised.
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()

        ' This runs from RunWorkerCompleted, so the controls are touched on the UI thread.
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", msg_error, "", My.Resources.problema)
            ' The error is cleared so the next run starts clean. Otherwise the check in
            ' actualizar_inicio would abort every later search.
            msg_error = ""
        Else

            ' The grid is rebound to the new table and the columns are resized to fit their
            ' content.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()

            'sumatoria
            For Each col As Columns.GridColumn In gvPrincipal.Columns
                ' The totals depend on exact field names returned by the query. They count TRF
                ' numbers and sum the requested and delivered quantities; a renamed column would
                ' silently lose its total.
                If col.FieldName = "NRO. TRF." Then
                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
                End If
                If col.FieldName = "CANT. SOLICITADA" Then
                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                End If
                If col.FieldName = "CANT. ENTREGADA" Then
                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                End If
            Next

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Each toolbar handler only forwards to the public method with the same action name.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

#Region "Metodos Privados - BackgroundWorker"

    ''' <summary>
    ''' Runs on a thread-pool thread once actualizar calls RunWorkerAsync.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    ''' <summary>
    ''' Raised on the UI thread that started the worker, which is why actualizar_fin can update
    ''' controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

#End Region

    ''' <summary>
    ''' The search button follows the same path as the toolbar refresh.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' The filter lookups and default dates are filled on load, before the user can search.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Despite the handler's name, it is wired to the grid's DoubleClick event.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
