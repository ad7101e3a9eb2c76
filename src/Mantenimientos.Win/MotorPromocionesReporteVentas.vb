' Shows sales data for one selected brand in a pivot grid, with the brand list loaded into a combo
' when the form opens. A refresh runs the data query on a background worker, and the completion
' handler then binds the result or reports the error on the form's thread. The two handlers share
' the fields TB and msg_error, and the grid can be exported to an xlsx file that is opened
' straight away.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class MotorPromocionesReporteVentas

    ''' <summary>
    ''' Holds the last query result, which the worker fills and which Actualizar_fin binds once the
    ''' worker has finished.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    ''' <summary>
    ''' Passes an exception message from the worker to the completion handler; a Nothing value
    ''' compares equal to "" in VB, so the first run counts as having no error.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New MotorPromociones_BL

    Sub Inicio()
        Cargar_Marca()
    End Sub
    Sub Cargar_Marca()
        TBMarcas = Marca_BL.Lista_CB(True, True)

        Me.cbMarca.Properties.DataSource = TBMarcas
    End Sub

    Sub Exportar()
        Dim optionsXls As XlsExportOptionsEx = New XlsExportOptionsEx
        Dim optionsXlsx As XlsxExportOptionsEx = New XlsxExportOptionsEx
        optionsXls.ExportType = DevExpress.Export.ExportType.WYSIWYG
        optionsXlsx.ExportType = DevExpress.Export.ExportType.WYSIWYG
        Dim strpath As String
        ' GetTempFileName creates a unique temp file, and the suffix makes a new path ending in
        ' .xlsx, so each export writes a separate file.
        strpath = My.Computer.FileSystem.GetTempFileName + "_MotorPromocionesVentas.xlsx"
        Me.PivotGridControl1.ExportToXlsx(strpath, optionsXlsx)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(strpath)
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Actualizar()
        ' With no brand chosen, the alert is shown and no query starts.
        If IsNothing(Me.cbMarca.EditValue) Then
            Me.AlertControl1.Show(Me, "Error", "Debe seleccionar marca", msg_error, My.Resources.problema)
        Else
            Me.beProgreso.Visibility = BarItemVisibility.Always
            ' The IsBusy check keeps a second run from starting while one is in progress, so that
            ' click starts nothing.
            If Not Me.hiloDatos.IsBusy Then
                Me.hiloDatos.RunWorkerAsync()
            End If
        End If

    End Sub
    Sub Actualizar_inicio()
        Try
            ' Runs on the worker thread; the catch keeps any exception from reaching the worker
            ' and records only its message.
            TB = BL.TraerDatosReporteMotorVentas(CStr(Me.cbMarca.EditValue))

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    Sub Actualizar_fin()

        Me.beProgreso.Visibility = BarItemVisibility.Never

        ' On error the grid keeps its previous data, and the message is cleared so the next run
        ' starts clean.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            Me.PivotGridControl1.DataSource = TB
            Me.PivotGridControl1.BestFit()
        End If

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

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        Actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        Actualizar()
    End Sub

    ''' <summary>
    ''' Loads the brand list before the user can pick one and refresh.
    ''' </summary>
    Private Sub MotorPromociones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnBuscar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub PivotGridControl1_Click(sender As Object, e As EventArgs) Handles PivotGridControl1.Click

    End Sub
End Class
