' A DevExpress form that connects to Google Drive with a stored credentials file, lists the
' account's spreadsheets in a grid, creates a template spreadsheet named after IdReposicion, and
' imports a chosen spreadsheet into a DataTable of products. The grid is filled by
' fnCargarArchivosXls after a successful connection, either from the load button or after creating
' a template. CargarProductos then reads the focused row, downloads that file into dtProductos and
' sets RutaArchivo. The caller should set IdReposicion before showing the form, because both the
' template title and RutaArchivo are built from it, and should read TablaProductos and RutaArchivo
' after the form closes.
Imports DevExpress.XtraGauges.Win.Gauges.Linear
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views

Public Class ImportarGoogleDrive

    Private uploadRunner As Task
    Private downloadRunner As Task
    Private dtDriveFiles As DataTable
    Private dtProductos As DataTable
    ''' <summary>
    ''' Shared credentials file path passed to every GoogleDriveConnection call in this form.
    ''' </summary>
    Private Shared rutaJson As String = "C:\\Torberio-Data\\client_secret.json"
    Public Property IdReposicion As Integer
    Public Property RutaArchivo As String
    ''' <summary>
    ''' Exposes the table filled by the last CargarProductos run. It is Nothing until a download has
    ''' happened.
    ''' </summary>
    Public ReadOnly Property TablaProductos As DataTable
        Get
            Return dtProductos
        End Get
    End Property

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub fnCargarArchivosXls()
        dtDriveFiles = Nothing
        ' Lists only Drive files with the Google spreadsheet MIME type and converts the list to a
        ' DataTable. CargarProductos later reads the "name" and "id" columns of this table through
        ' the grid view.
        dtDriveFiles = GoogleDriveManager.Gtools.ToDataTable(Of GoogleDriveManager.GoogleDriveFile)(GoogleDriveManager.GoogleDriveAPIV3.listDriveFiles("", "application/vnd.google-apps.spreadsheet"))
        dgFilesFromDrive.DataSource = dtDriveFiles
    End Sub

    Private Sub btnLeer_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub dgvFilesFromDrive_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        If e.RowIndex >= 0 Then
            dgvFilesFromDrive.SelectRow(e.RowIndex)
        End If
    End Sub

    Private Sub btnProducto_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub dgFilesFromDrive_DoubleClick(sender As Object, e As EventArgs) Handles dgFilesFromDrive.DoubleClick
        CargarProductos()
    End Sub

    Private Sub dgvFilesFromDrive_DoubleClick(sender As Object, e As EventArgs) Handles dgvFilesFromDrive.DoubleClick
    End Sub

    ''' <summary>
    ''' Reached both from a double-click on the grid and from the template button. It closes the
    ''' form only when the download passes validation and returns at least one row.
    ''' </summary>
    Sub CargarProductos()
        Dim fileName As String = ""
        Dim mimeType As String = ""
        Dim idArchivoDrive As String
        Dim RutaDownload As String = "C:\\Torberio-Data\\"
        ' Nothing can be downloaded without a selected row, so the method stops here with a
        ' message.
        If dgvFilesFromDrive.SelectedRowsCount <= 0 Then
            MessageBox.Show("Debe seleccionar un archivo para leerlo")
            Exit Sub
        End If
        ' The focused row supplies the file, so it must belong to the table bound in
        ' fnCargarArchivosXls.
        fileName = dgvFilesFromDrive.GetFocusedRowCellValue("name").ToString
        mimeType = "application/vnd.google-apps.spreadsheet"
        idArchivoDrive = dgvFilesFromDrive.GetFocusedRowCellValue("id").ToString
        ' The MIME type is fixed to spreadsheet because the grid lists only spreadsheets.
        dtProductos = GoogleDriveManager.GoogleDriveAPIV3.downloadFromDrive(fileName, idArchivoDrive, RutaDownload, mimeType)
        ' The path comes from IdReposicion, not from the chosen file. For IdReposicion 15 it is
        ' "C:\\Torberio-Data\\SLX-TRF-15.csv".
        Me.RutaArchivo = RutaDownload & "SLX-TRF-" & IdReposicion.ToString & ".csv"

        ' Any product cell containing "Columna" aborts the import with a message and leaves the
        ' form open. dtProductos still keeps the downloaded rows.
        For Each rowImport As DataRow In dtProductos.Rows
            If rowImport.Item("Producto").ToString.Contains("Columna") Then
                XtraMessageBox.Show("Faltan completar datos en la" & rowImport.Item("Producto").ToString(), "Torberio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        Next
        ' An empty download shows no message and leaves the form open.
        If dtProductos.Rows.Count > 0 Then
            XtraMessageBox.Show("Total de Productos " & dtProductos.Rows.Count.ToString(), "Torberio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If
    End Sub

    Private Sub btnPlantilla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem2.ItemClick
        ProgressPanel.Visible = True
        CargarProductos()
        ProgressPanel.Visible = False
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem3.ItemClick
        ' Tag "0" marks a close through this button. The successful import path closes without
        ' setting Tag.
        Me.Tag = "0"
        Me.Close()

    End Sub

    Private Sub btnCargarSpread_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        ProgressPanel.Visible = True
        CargarPlantilla()
        ProgressPanel.Visible = False

    End Sub


    Public Sub CargarPlantilla()
        Try
            ' On a successful connection the grid is refreshed and the method returns before the
            ' alert. A False result falls through to the alert, and an exception shows the same
            ' alert with its message.
            If GoogleDriveManager.GoogleDriveAPIV3.GoogleDriveConnection(rutaJson, "") Then
                fnCargarArchivosXls()
                Exit Sub
            End If
            AlertControl1.Show(Me, "Denegado", "No se conecto al Google Drive", "", My.Resources.Resources.problema)
        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No se conecto al Google Drive", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub


    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub ImportarGoogleDrive_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Async Sub btnCrearPlantilla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCrearPlantilla.ItemClick
        Try
            Dim tituloPlantilla As String
            ' For IdReposicion 15 the title is "SLX-TRF-15", the same prefix CargarProductos uses
            ' for RutaArchivo.
            tituloPlantilla = "SLX-TRF-" & IdReposicion.ToString
            ProgressPanel.Visible = True
            If GoogleDriveManager.GoogleDriveAPIV3.GoogleDriveConnection(rutaJson, "") Then
                Dim tareaCrear As Task(Of String)
                ' createXls runs on a pool thread so the form stays responsive. The await resumes
                ' on the UI thread, so the grid can be refreshed right after it.
                tareaCrear = Task.Run(Function() GoogleDriveManager.GoogleDriveAPIV3.createXls(tituloPlantilla, ""))
                Await tareaCrear
                fnCargarArchivosXls()
                ' Opens the default browser on the Drive open address with the template title
                ' appended.
                System.Diagnostics.Process.Start("https://drive.google.com/open?id=" & tituloPlantilla)
            Else
                AlertControl1.Show(Me, "Denegado", "No se conecto al Google Drive", "", My.Resources.Resources.problema)
            End If
            ProgressPanel.Visible = False
        Catch ex As Exception
            ' The progress panel is hidden here too, so a failed creation does not leave it
            ' showing.
            ProgressPanel.Visible = False
            AlertControl1.Show(Me, "Denegado", "No se creo la plantilla al Google Drive", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
End Class
