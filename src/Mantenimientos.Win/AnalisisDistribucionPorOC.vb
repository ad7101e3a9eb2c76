' Searches purchase orders and shows the distribution detail for the order focused in the header
' grid in a second grid. Each query runs on its own BackgroundWorker. buscar and actualizar copy
' the filter controls and the focused order id into form fields on the UI thread. The DoWork
' handlers call AnalisisCompras_BL and store either a DataTable or the exception message. The
' completion handlers re-enable the controls and then either bind the table or show the message in
' an alert. Header and detail keep separate tables and error fields, so a failed detail load
' leaves the header results alone.
Imports System.Data
Imports System.Windows.Forms
Imports System.Configuration
Imports Configuration = System.Configuration

Imports System.Drawing.Printing

Imports System.Runtime.InteropServices
Imports DevExpress


Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Utilitarios.ModRecursos

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities


Public Class AnalisisDistribucionPorOC

    ''' <summary>
    ''' Written on worker threads and bound to the grids only in the completion handlers, which
    ''' BackgroundWorker raises on the UI thread that started it.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBDet As New DataTable

    ''' <summary>
    ''' Start as Nothing, which VB string comparison treats as equal to "", so the completion
    ''' handlers bind data until a failure sets a message.
    ''' </summary>
    Dim msg_error As String
    Dim msg_error_det As String
    ''' <summary>
    ''' Taken from the grid on the UI thread before the detail worker starts, so the worker reads
    ''' this field instead of the grid.
    ''' </summary>
    Dim id_orden As Object

    Dim BL As AnalisisCompras_BL

    Dim numero_oc As Integer
    ''' <summary>
    ''' Set to 0 when the corporate check box is ticked, otherwise to the idempresa app setting
    ''' converted to Integer.
    ''' </summary>
    Dim flag_corporativo As Integer
    Dim codigo As String

    Public Sub inicio()

    End Sub

    Public Sub nuevo()
        Dim f As New Liquidaciones
        f.ShowDialog()

        ' Only a Tag of "1" reloads the detail, and any other value leaves the grids unchanged.
        If f.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Sub exportar()
        ' GetTempFileName creates a temp file, and the export writes to a new name made by
        ' appending "_datos.xls" to it.
        Dim sTemp As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvDetalle.ExportToXls(sTemp)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with the program the system associates with .xls.
        System.Diagnostics.Process.Start(sTemp)
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        If CBool(chkFlagCorporativo.EditValue) Then
            flag_corporativo = 0
        Else
            flag_corporativo = Configuration.ConfigurationManager.AppSettings("idempresa")
        End If

        numero_oc = txtNroOC.EditValue

        If txtCodigo.EditValue = Nothing Then
            codigo = ""
        Else
            codigo = txtCodigo.EditValue
        End If

        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)

        ' Read before RunWorkerAsync so that actualizar_inicio never touches the grid from the
        ' worker thread.
        id_orden = gvPrincipal.GetFocusedRowCellValue("idorden")
        hiloDatos.RunWorkerAsync()
        ' Cleared once the load has started, so the detail stays empty until actualizar_fin binds
        ' the new table.
        gcDetalle.DataSource = Nothing
        gvDetalle.RefreshData()
    End Sub

    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrl In GroupControl1.Controls
            ' Disabling the editors and buttons in GroupControl1 keeps the filters fixed and stops
            ' a query from being restarted while a worker runs.
            If TypeOf ctrl Is LookUpEdit Or _
               TypeOf ctrl Is SimpleButton Or _
               TypeOf ctrl Is DateEdit Or _
               TypeOf ctrl Is SpinEdit Or _
               TypeOf ctrl Is TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf ctrl Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next

        For Each ctrl In BarManager1.Items
            If TypeOf ctrl Is BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are skipped and keep their current enabled
                ' state.
                If ctrl.tag = "" Then
                    ctrl.enabled = sw
                End If
            End If
        Next

    End Sub

    Sub actualizar_inicio()
        Try
            ' The first and third arguments are fixed at 0 and "", so the detail depends only on
            ' id_orden. If the call fails, TBDet keeps its previous table.
            TBDet = AnalisisCompras_BL.analisisDistribucionPorOC(0, id_orden, "")
        Catch ex As Exception
            msg_error_det = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        ' msg_error_det belongs to the detail worker and is cleared once shown. On failure the grid keeps
        ' its previous data.
        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.problema)
            msg_error_det = ""
        Else
            gcDetalle.DataSource = TBDet

            gvDetalle.BestFitColumns()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        buscar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnBuscar_Click_1(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        buscar()
    End Sub

    Sub buscar()

        If CBool(chkFlagCorporativo.EditValue) Then
            flag_corporativo = 0
        Else
            flag_corporativo = Configuration.ConfigurationManager.AppSettings("idempresa")
        End If

        numero_oc = txtNroOC.EditValue

        If txtCodigo.EditValue = Nothing Then
            codigo = ""
        Else
            codigo = txtCodigo.EditValue
        End If


        ' RunWorkerAsync throws if BackgroundWorker1 is still busy. The bloqueaBotones(False) call
        ' that follows disables the search buttons until buscar_fin.
        BackgroundWorker1.RunWorkerAsync()
        bloqueaBotones(False)
    End Sub

    Public Sub buscar_inicio()

        Try
            ' If the call fails, TB keeps the previous result and only msg_error is set.
            TB = AnalisisCompras_BL.buscarOC(flag_corporativo, numero_oc, codigo)
        Catch ex As Exception
            msg_error = ex.Message
        End Try


    End Sub

    Public Sub buscar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        ' On error the previous header results stay bound, and the message is cleared so the next
        ' successful search binds normally.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()

        End If
    End Sub


    Private Sub BackgroundWorker1_DoWork1(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        buscar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        buscar_fin()
    End Sub

    ''' <summary>
    ''' A click on the header grid reloads the detail for the focused order, unless a detail load is still running.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.Click
        If Not hiloDatos.IsBusy Then actualizar()
    End Sub


    Private Sub chkFlagCorporativo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkFlagCorporativo.CheckedChanged
        ' The two company columns are shown only while the check box is ticked, which is the case
        ' where flag_corporativo is 0.
        If CBool(chkFlagCorporativo.EditValue) Then
            colEmpresa1.Visible = True
            colEmpresa2.Visible = True
        Else
            colEmpresa1.Visible = False
            colEmpresa2.Visible = False
        End If
    End Sub
End Class
