' Shows all perception agents in a grid, imports new ones from a pipe-delimited text file, and
' exports the grid to Excel. On load, the user's access rights decide which buttons are visible,
' and then the grid is filled. An import reads the file on the UI thread and then parses and saves
' it on BackgroundWorker1. The worker and the UI thread share the fields Str, BE, Msje_Error and
' Importado. RunWorkerCompleted then reports the outcome and reloads the grid when the import
' succeeded.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraLayout
Imports System.ComponentModel
Imports System.IO

Public Class Man_Agente_Percepcion
    Dim BE As New List(Of Agente_Percepcion_BE)
    Dim Msje_Error As String
    Dim Cadena As String
    Dim Str() As String
    Dim Str_Final() As String
    Dim Importado As Boolean

    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If the user answers Yes while an import runs, cancellation is requested and the form
        ' closes. Answering No or Cancel keeps the form open.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Importacion?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Man_Plan_Cuentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ValidaUsuario()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Importar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Importar_Inicio()
        ' Copying the pending flag marks the run as cancelled, so RunWorkerCompleted sees
        ' e.Cancelled and skips Importar_Fin.
        e.Cancel = BackgroundWorker1.CancellationPending
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Cancelled Then Exit Sub
        Importar_Fin()
    End Sub

    '*******************************************************************************************

    Sub ValidaUsuario()
        Try
            ' IIf yields 0 when access is granted and 1 when it is not. This is the same 0 and 1
            ' pair that Importar and Importar_Fin use to show and hide BarEditItem1.
            btnImportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Ate_Agentes_Percepcion, Definiciones.eTipoAcceso.Actualizar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Ate_Agentes_Percepcion, Definiciones.eTipoAcceso.Exportar), 0, 1)
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            GridControl2.DataSource = Agente_Percepcion_BL.Listar_Todos()
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Importar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        OpenFileDialog1.DefaultExt = "*.txt"
        OpenFileDialog1.Filter = "Archivo .txt | *.txt"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim fichero As New StreamReader(OpenFileDialog1.FileName)
        Cadena = fichero.ReadToEnd()
        fichero.Close()
        ' Lines are split on carriage returns only, and Importar_Inicio skips the first element.
        Str = Cadena.Split(vbCr)
        ' At least one carriage return is needed. "A" alone gives one element and is rejected,
        ' while "A" vbCr "B" gives two elements and starts the worker.
        If Str.Length > 1 Then
            BarEditItem1.Visibility = 0
            ' The Import button is disabled so the user cannot start a second run, and
            ' Importar_Fin enables it again.
            btnImportar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        Else
            AlertControl1.Show(Me, "Error", "El archivo no tiene todos los datos minimos", "error", My.Resources.problema)
        End If
    End Sub

    Sub Importar_Inicio()
        Msje_Error = ""
        Try
            BE = New List(Of Agente_Percepcion_BE)
            Dim i As Integer
            For i = 1 To Str.Length - 1
                ' For "20100|ACME|x", RUC becomes "20100" and Razon_Social becomes "ACME", and any
                ' fields after the second are ignored.
                Str_Final = Str(i).Split("|")

                ' Elements with no "|", such as an empty last element, are skipped.
                If Str_Final.Length > 1 Then
                    Dim LT_BE As New Agente_Percepcion_BE

                    LT_BE.RUC = Str_Final(0)
                    LT_BE.Razon_Social = Str_Final(1)
                    BE.Add(LT_BE)
                End If
            Next

            ' Cancellation is checked only here, after parsing and before saving, so a cancelled
            ' run never calls Nuevo.
            If BackgroundWorker1.CancellationPending Then Exit Sub
            Importado = Agente_Percepcion_BL.Nuevo(BE)

        Catch ex As Exception
            ' The message is stored rather than shown here, because this code runs on the worker.
            ' Importar_Fin reports it once the run has completed.
            Msje_Error = ex.Message
        End Try
    End Sub

    Sub Importar_Fin()
        BarEditItem1.Visibility = 1
        btnImportar.Enabled = True
        ' A recorded exception takes precedence, so Importado is not consulted after a failure.
        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        If Importado Then
            AlertControl1.Show(Me, "Importado", "Se importo los Agentes de Percepcion", "Ok", My.Resources.ok)
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No se importo los Agentes de Percepcion", "error", My.Resources.problema)
        End If
    End Sub

    Sub Exportar()
        Dim FileName As String
        ' GetTempFileName creates a file in the temp directory. Appending the suffix gives a new,
        ' distinct path that ends in ".xls".
        FileName = My.Computer.FileSystem.GetTempFileName & "_Agentes_Percepcion.xls"

        GridView1.ExportToXls(FileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The exported file is opened with the application associated with ".xls".
        Process.Start(FileName)
    End Sub
End Class
