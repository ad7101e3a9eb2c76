' Report form that loads brand and branch pick lists when it opens, then queries report rows
' filtered by the user's selections and shows them in a grid that can be exported to Excel. A
' search runs through Actualizar, which starts the hiloDatos worker. DoWork runs Actualizar_inicio
' off the UI thread, and RunWorkerCompleted then runs Actualizar_fin back on it. The two halves
' share only TB and msg_error, so the completion step must read them after the worker has
' finished.
Imports TelviZo

Public Class MotorPromocionesReporte
    ''' <summary>
    ''' Latest report result, written by the worker and bound to the grid only in Actualizar_fin.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBSucursal As New DataTable
    ''' <summary>
    ''' Carries an exception message from the worker to the completion step; empty means success,
    ''' and it is cleared once shown.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New BusinessLogic.MotorPromociones_BL
    Public Sub Inicio()
        Me.cbMarca.Properties.DataSource = BusinessLogic.Marca_BL.Lista_CB(False, False)
        Me.cbSucursal.Properties.DataSource = BusinessLogic.Sucursal_BL.Lista_CB(False)
    End Sub
    Public Sub Exportar()
        Dim nombre = My.Computer.FileSystem.GetTempFileName
        ' Appending to the temp file's path yields a new path, such as
        ' "tmp1A2.tmp_MotorPromociones.xlsx", which Process.Start then opens in the associated
        ' application.
        Dim nuevoarchivo = nombre + "_MotorPromociones.xlsx"
        gvPrincipal.ExportToXlsx(nuevoarchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(nuevoarchivo)
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Actualizar()
        ' At least one of brand or branch must be chosen, or no query runs.
        If IsNothing(Me.cbMarca.EditValue) And IsNothing(Me.cbSucursal.EditValue) Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar un parametro de busqueda", msg_error, My.Resources.problema)
        Else
            ' RunWorkerAsync throws if the worker is already running, so repeated clicks are
            ' ignored.
            If hiloDatos.IsBusy Then
                Exit Sub
            End If
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            hiloDatos.RunWorkerAsync()
        End If
    End Sub
    Public Sub Actualizar_inicio()
        Try
            Dim criterio As String = ""

            If Me.cbMarca.EditValue <> "" Then
                ' The edit value goes into the IN list as is, so "3,7" gives " and k.CODIGO_MARCA
                ' in ( 3,7)".
                criterio = criterio & " and k.CODIGO_MARCA in ( " & Me.cbMarca.EditValue & ")"
            End If

            If Me.cbSucursal.EditValue <> "" Then
                criterio = criterio & " and h.IDSUCURSAL in (" & Me.cbSucursal.EditValue & ")"
            End If

            ' Each condition starts with " and ", so the criteria string is appended after an
            ' existing filter.
            TB = BL.TraerDatosReporte(criterio)

        Catch ex As Exception
            ' The worker thread cannot touch controls, so the error is stored for the UI-thread
            ' completion step.
            msg_error = ex.Message
        End Try

    End Sub
    Public Sub Actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error the grid keeps its previous data.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()


    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        Actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Actualizar_fin()

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        Actualizar()
    End Sub

    Private Sub MotorPromociones_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()

    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
End Class
