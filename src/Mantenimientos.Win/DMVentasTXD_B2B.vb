' Shows sales by TXD for a date range in a grid, loading the data off the UI thread. On load, the
' form sets the dates to the current month up to today and fills the TXD selector. The Buscar and
' Actualizar buttons start the background worker, which builds an optional TXD filter and runs the
' query. When the worker finishes, a handler on the UI thread either binds the table or reports
' the error. The worker and that handler pass their results through the shared fields TB and
' msg_error. While a load runs, the filter controls and the toolbar buttons stay disabled.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Imports DevExpress.XtraGrid.Views.Base
Public Class DMVentasTXD_B2B
    ''' <summary>
    ''' Filled by the background query and bound to the grid afterwards, so it carries the result
    ''' from the worker thread to the UI thread.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Holds the query's exception message. An empty value means the last load succeeded.
    ''' </summary>
    Dim msg_error As String

    Public Sub inicio()
        ' The default range runs from the first day of the current month to today, for example
        ' from day 1 to day 17 when run on the 17th.
        deFechaInicio.EditValue = New Date(System.DateTime.Now.Year, System.DateTime.Now.Month, 1)
        deFechaFin.EditValue = New Date(System.DateTime.Now.Year, System.DateTime.Now.Month, System.DateTime.Now.Day)

        cbTXD.Properties.DataSource = VentasBI_BL.DMVentas_TXDCliente()

        Me.gvPrincipal.BestFitColumns()
    End Sub

    Sub nuevo()
    End Sub

    Sub editar()
    End Sub

    Sub anular()
    End Sub

    Sub eliminar()
    End Sub
    Sub exportar()

        Dim str As String
        ' GetTempFileName creates a temp file and returns its path. Adding the suffix gives a new
        ' path next to it, whose .xlsx extension lets Process.Start open it in the program
        ' registered for that type.
        str = My.Computer.FileSystem.GetTempFileName() + "_DMVentasB2B.xlsx"
        Me.gvPrincipal.ExportToXlsx(str)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(str)

    End Sub

    Sub auditoria()

        ' Reads the audit id of the focused row and passes it to Util.Auditoria. With no usable
        ' id, it asks the user to select a record instead.
        If Not gvPrincipal.GetFocusedRowCellValue("idauditoria") = Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()

        ' Shows progress and locks the controls before checking the worker. If a load is already
        ' running, no second one starts, and the running load's completion restores the controls.
        Me.beProgreso.Visibility = BarItemVisibility.Always

        bloqueaBotones(False)

        If hiloDatos.IsBusy Then
        Else

            hiloDatos.RunWorkerAsync()

        End If


    End Sub

    Sub bloqueaBotones(sw As Boolean)

        ' Only editors, buttons and the search control inside GroupControl1 are toggled. Other
        ' child controls keep their state.
        For Each dato As Object In Me.GroupControl1.Controls
            If TypeOf dato Is LookUpEdit Or TypeOf dato Is SimpleButton Or TypeOf dato Is DateEdit Or TypeOf dato Is SpinEdit Or TypeOf dato Is TextEdit Then
                dato.enabled = sw
            End If

            If TypeOf dato Is UC_Buscador_Nuevo Then
                dato.enabled = sw
            End If
        Next

        For Each dato As Object In Me.BarManager1.Items
            If TypeOf dato Is BarLargeButtonItem Then
                ' Toolbar large buttons with a non-empty Tag are skipped, so they keep their own
                ' enabled state during a load.
                If dato.tag = "" Then
                    dato.enabled = sw
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs on the worker thread and builds an SQL fragment from the TXD selection. "A, B" is split
    ''' and trimmed to " And T1.TXD in('A','B')", while "X" gives " AND T1.TXD ='X' ". An empty
    ''' selection leaves the fragment empty, so no TXD filter is applied.
    ''' </summary>
    Sub actualizar_inicio()

        Try
            Dim condiciones As String = ""
            Dim Parametros_N() As String
            Dim Parametro As String
            If Not cbTXD.EditValue = "" Then
                If cbTXD.EditValue.ToString.Contains(",") Then
                    Parametros_N = cbTXD.EditValue.ToString.Split(",")
                    If Parametros_N.Length > 0 Then
                        For Each Parametro In Parametros_N
                            ' Each value is trimmed and its single quotes are doubled before it is
                            ' quoted. The trailing comma is removed below.
                            condiciones += "'" & Parametro.Trim.Replace("'", "''") & "',"
                        Next

                        If condiciones.Length > 0 Then
                            condiciones = condiciones.Substring(0, condiciones.Length - 1)
                            condiciones = " And T1.TXD in(" & condiciones & ")"
                        End If
                    Else
                        condiciones = " AND T1.TXD ='" & cbTXD.EditValue.ToString.Replace("'", "''") & "' "
                    End If
                Else
                    condiciones = " AND T1.TXD ='" & cbTXD.EditValue.ToString.Replace("'", "''") & "' "

                End If

            End If
            TB = VentasBI_BL.DMVentasTXD(deFechaInicio.EditValue, deFechaFin.EditValue, condiciones)
        Catch ex As Exception
            ' The error is not shown here because this runs off the UI thread. actualizar_fin
            ' reports it once the worker completes.
            msg_error = ex.Message
        End Try

    End Sub


    Sub actualizar_fin()


        Me.beProgreso.Visibility = BarItemVisibility.Never

        bloqueaBotones(True)

        ' msg_error is cleared after the alert so that the next load starts without a leftover
        ' error.
        If Not msg_error = "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)

            msg_error = ""
        Else
            ' Binds the new table only when the query succeeded. After an error the grid keeps
            ' whatever it showed before.
            gcPrincipal.DataSource = TB
        End If

    End Sub

#Region "Menu"
    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

#End Region


    ''' <summary>
    ''' Both worker events only forward to the load steps: DoWork runs the query, and
    ''' RunWorkerCompleted runs the UI update on the form's thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork

        actualizar_inicio()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted

        actualizar_fin()

    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click

        ' The grid is emptied before the reload so that rows from the previous search are not
        ' shown while the new one runs.
        gcPrincipal.DataSource = Nothing
        actualizar()

    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick

        editar()

    End Sub

    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim ventana As New ImportarPlantillaB2B
        Dim TipoImportacion As Integer = 0
        ' The dialog is modal and is disposed explicitly after it closes, since forms shown with
        ' ShowDialog are not disposed on close.
        ventana.ShowDialog()

        If ventana.Tag = 1 Then
        End If
        ventana.Dispose()
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick

    End Sub

    Private Sub btnExportar2_Click(sender As System.Object, e As System.EventArgs)
        Dim str As String
        str = My.Computer.FileSystem.GetTempFileName() + "_TXD_B2B.xlsx"
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(str)
    End Sub

    Private Sub btnBuscar2_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
