' A query form for pending queues. On load it sets the default date range and the brand list, and
' choosing a brand reloads the store list. The radio group decides which filters are enabled and
' which are applied. Search hands that choice to a background worker, which reads the filter
' controls through the UI thread, builds a WHERE clause and calls Listar_Colas. The completion
' handler binds the result to the grid, and RowStyle colours each row by its cantidad value.
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessEntities.Definiciones

Public Class ColasPendientesProcesar
    Public Sub CargarDatos()
        ' The default range runs from the first day of the current month up to now.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        cbMarca.Properties.DataSource = TelviZo.BusinessLogic.Help_Desk_BL.CargarMarcas()

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        ' RunWorkerAsync throws if the worker is already running, so a second click during a
        ' search is ignored.
        If BackgroundWorker1.IsBusy <> True Then
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            gvDetalleColas.GridControl.DataSource = Nothing
            ' The radio value is passed as the argument because DoWork runs off the UI thread and
            ' does not read RadioGroup1 itself.
            BackgroundWorker1.RunWorkerAsync(RadioGroup1.EditValue)
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            Dim fechaInicio As Object = Nothing
            Dim fechaFin As Object = Nothing
            Dim marca As Object = Nothing
            Dim tienda As Object = Nothing
            ' Controls must be read on the UI thread. Invoke blocks until the lambda finishes, so
            ' the four locals are filled before the clause is built.
            Me.Invoke(New MethodInvoker(Sub()
                                            fechaInicio = deFechaInicio.EditValue
                                            fechaFin = deFechaFin.EditValue
                                            marca = cbMarca.EditValue
                                            tienda = cbTienda.EditValue
                                        End Sub))
            Dim _Where As String = " fecha BETWEEN '" & MiFechaDDMMYYY(fechaInicio) & "' AND '" & MiFechaDDMMYYY(fechaFin) & "'"

            Dim tipo As Integer = Convert.ToInt32(e.Argument)
            ' Type 0 keeps only the date range. Type 2 filters by store alone, even though the
            ' brand combo is also enabled for it.
            Select Case tipo
                Case 1
                    ' Single quotes in the value are doubled so it stays inside one quoted
                    ' literal.
                    _Where = _Where & " and MARCA='" & Replace(Convert.ToString(marca), "'", "''") & "'"
                Case 2
                    _Where = _Where & " and IPTIENDA='" & Replace(Convert.ToString(tienda), "'", "''") & "'"
            End Select

            e.Result = TelviZo.BusinessLogic.Help_Desk_BL.Listar_Colas(_Where)

        Catch ex As Exception
            ' Any failure is passed on to the completed handler, which shows the error.
            Throw
        End Try
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Case 2 enables the brand combo too, because the store list is only loaded once a brand
        ' is chosen.
        Select Case Convert.ToInt32(RadioGroup1.EditValue)
            Case 0
                cbMarca.Enabled = False
                cbTienda.Enabled = False
            Case 1
                cbMarca.Enabled = True
                cbTienda.Enabled = False
            Case 2

                cbMarca.Enabled = True
                cbTienda.Enabled = True
        End Select
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            If e.Error IsNot Nothing Then

                MessageBox.Show(e.Error.Message)
            ElseIf e.Result IsNot Nothing Then

                Dim dt As DataTable = CType(e.Result, DataTable)
                gvDetalleColas.GridControl.DataSource = dt
                gvDetalleColas.BestFitColumns()
            Else

                ' An empty DataTable is not Nothing and is bound as an empty grid, so this message
                ' appears only when Listar_Colas returns Nothing.
                MessageBox.Show("No se encontraron datos")

            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub gvDetalleColas_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvDetalleColas.RowStyle
        Try
            Dim vista As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            ' Negative handles belong to non-data rows such as group rows, which have no cantidad
            ' value.
            If (e.RowHandle >= 0) Then
                Dim _Cantidad As Integer = Convert.ToInt32(vista.GetRowCellValue(e.RowHandle, "cantidad"))

                ' For example, 49 gives green, 50 gives khaki and 100 gives coral. A value that
                ' Convert.ToInt32 cannot convert throws, is swallowed below, and leaves the row
                ' with its default style.
                If _Cantidad < 50 Then
                    e.Appearance.BackColor = Color.LightGreen
                    e.Appearance.ForeColor = Color.Black
                ElseIf _Cantidad >= 50 And _Cantidad < 100 Then
                    e.Appearance.BackColor = Color.Khaki
                    e.Appearance.ForeColor = Color.Black
                ElseIf _Cantidad >= 100 Then
                    e.Appearance.BackColor = Color.LightCoral
                    e.Appearance.ForeColor = Color.White
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ColasPendientesProcesar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CargarDatos()
    End Sub

    Private Sub cbMarca_EditValueChanged(sender As Object, e As EventArgs) Handles cbMarca.EditValueChanged
        ' The brand's EditValue is passed through as it stands, and the store combo's list is
        ' replaced on every brand change.
        cbTienda.Properties.DataSource = TelviZo.BusinessLogic.Help_Desk_BL.CargarTiendas(cbMarca.EditValue)
    End Sub
End Class
