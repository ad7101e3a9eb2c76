' Queries development orders for a date range on a background thread and shows them in a pivot
' grid that can be exported to Excel. Buscar copies the dates into fields, locks the search
' buttons, shows a progress item and starts the worker. The worker runs Buscar_Incio, which fills
' TB or stores the exception message in msg_error. On completion, Buscar_Fin runs on the UI
' thread, unlocks the controls and either shows the error or binds TB.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports Utilitarios.Funciones
Imports System.Data.SqlClient
Imports System
Imports System.ComponentModel
Public Class AnalisisOD



    ''' <summary>
    ''' Both dates are copied on the UI thread before the worker starts, so the worker never reads
    ''' the editors.
    ''' </summary>
    Dim fechaIni As DateTime
    Dim fechaFin As DateTime
    Dim TB As New DataTable
    ''' <summary>
    ''' Nothing or empty means the last search succeeded. Buscar_Fin clears it after showing it.
    ''' </summary>
    Dim msg_error As String


    ''' <summary>
    ''' Yes only flags cancellation and lets the form close. No or Cancel keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CargarDatos()

    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As System.Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles PivotGridControl1.FieldValueDisplayText
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then

            ' The default "Grand Total" caption becomes "TOTAL". Any other grand-total text keeps
            ' its wording behind the "TOTAL  " prefix.
            e.DisplayText = "TOTAL  " & IIf(e.DisplayText = "Grand Total", "", e.DisplayText)

        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Me.Buscar_Incio()
        ' Checked only after the query returns, because Buscar_Incio never looks at the flag.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form closed mid-query, and its controls must not be
        ' touched then.
        If Me.IsDisposed Then Exit Sub
        Me.Buscar_Fin()
    End Sub

#Region "Funciones"


    Public Sub CargarDatos()
        Me.deFechaInicio.EditValue = Now
        Me.deFechaFin.EditValue = Now

        Me.validaUsuario()
    End Sub

    Public Sub Buscar()
        ' EditValue is converted to DateTime, so an empty editor fails here. CargarDatos seeds
        ' both editors with Now.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue


        btnBuscar.Enabled = False
        btnBuscarDatos.Enabled = False
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        ' RunWorkerAsync throws if the worker is still busy. The disabled buttons keep a second
        ' search from starting.
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub Buscar_Incio()
        Try

            TB = OrdenDesarrollo_BL.Listar_Todos(fechaIni, fechaFin)


        Catch ex As Exception
            ' Catching here lets the worker complete normally. The message reaches Buscar_Fin
            ' through the shared field.
            msg_error = ex.Message
        End Try



    End Sub

    Public Sub Buscar_Fin()

        btnBuscar.Enabled = True
        btnBuscar.Enabled = True
        btnBuscarDatos.Enabled = True
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, Global.Mantenimientos.Win.My.Resources.Resources.problema)
            msg_error = ""
        Else
            ' Binding happens only on success. After an error, the grid keeps its previous data.
            Me.PivotGridControl1.DataSource = Me.TB
            Me.PivotGridControl1.BestFit()

            Console.Write(Now)
        End If


    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates a file, so the suffix gives the export its own name in the temp
        ' folder.
        Dim nomFile As String = My.Computer.FileSystem.GetTempFileName() & "_Analisis_Ordenes_Desarrollo.xls"
        PivotGridControl1.ExportToXls(nomFile)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", Global.Mantenimientos.Win.My.Resources.Resources.ok)
        System.Diagnostics.Process.Start(nomFile)
    End Sub
#End Region

    Private Sub btnBuscarDatos_Click(sender As Object, e As EventArgs) Handles btnBuscarDatos.Click
        Buscar()
    End Sub

    Sub validaUsuario()

    End Sub

End Class
