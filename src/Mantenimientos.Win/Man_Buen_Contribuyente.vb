' Shows the "Buen_Contribuyente" records in a grid, imports them from a pipe-delimited text file,
' and exports the grid to an Excel file. On import, the file is read and split into lines on the
' UI thread. BackgroundWorker1 then parses and saves those lines through Importar_Inicio. The
' outcome comes back through the shared fields Msje_Error and Importado, which Importar_Fin reads
' once the worker completes. At load, access rights decide whether the import and export buttons
' are shown, and then the grid is filled.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Man_Buen_Contribuyente
    ''' <summary>
    ''' Rebuilt on every import run and filled only inside the worker before being passed to
    ''' Buen_Contribuyente_BL.Nuevo.
    ''' </summary>
    Dim BE As New List(Of Buen_Contribuyente_BE)
    Dim Msje_Error As String
    Dim Cadena As String
    Dim Str() As String
    Dim Str_Final() As String
    Dim Importado As Boolean
    ''' <summary>
    ''' Closing during an import asks for confirmation. Yes requests cancellation and lets the form
    ''' close; No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Importacion?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Man_Plan_Cuentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ValidaUsuario()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Importar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Importar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form has closed, so completion is ignored once the
        ' controls are disposed.
        If Me.IsDisposed Then Exit Sub
        Importar_Fin()
    End Sub
    Sub ValidaUsuario()
        Try
            ' Import needs Actualizar access and export needs Imprimir access; a button without
            ' its right stays hidden.
            btnImportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Buen_Contribuyente, Definiciones.eTipoAcceso.Actualizar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Buen_Contribuyente, Definiciones.eTipoAcceso.Imprimir), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar()
        Try
            GridControl2.DataSource = Buen_Contribuyente_BL.Listar_Todos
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
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub
        Using objReader As New System.IO.StreamReader(OpenFileDialog1.FileName)
            Cadena = objReader.ReadToEnd()
        End Using
        ' The first line is treated as a header and skipped later. A file that yields a single
        ' piece has no data rows and is rejected below.
        str = Cadena.Split(vbNewLine)
        If str.Length > 1 Then
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnImportar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        Else
            AlertControl1.Show(Me, "Error", "El archivo no tiene todos los datos minimos", "error", My.Resources.problema)
            Exit Sub
        End If
    End Sub
    Sub Importar_Inicio()
        Msje_Error = ""
        Try
            Dim obj_BE As Buen_Contribuyente_BE
            BE = New List(Of Buen_Contribuyente_BE)
            ' Starting at 1 skips the header. Cancellation is checked for each row so a long file
            ' stops promptly.
            For I = 1 To str.Length - 1
                If BackgroundWorker1.CancellationPending Then Exit Sub
                str_Final = str(I).Split("|")
                ' Lines with fewer than two fields, such as a trailing blank line, are dropped.
                ' Only fields 0 and 1 are kept, so for "A|B|C" the RUC is "A", the name is "B",
                ' and "C" is ignored.
                If str_Final.Length > 1 Then
                    obj_BE = New Buen_Contribuyente_BE
                    obj_BE.RUC = str_Final(0)
                    obj_BE.Razon_Social = str_Final(1)
                    BE.Add(obj_BE)
                End If
            Next
            ' A second check ensures that a cancelled run never calls Nuevo, so nothing from that
            ' file is saved.
            If BackgroundWorker1.CancellationPending Then Exit Sub
            Importado = Buen_Contribuyente_BL.Nuevo(BE)
        Catch ex As Exception
            ' The worker thread cannot show alerts, so the message is stored here and shown by
            ' Importar_Fin on the UI thread.
            Msje_Error = ex.Message
        End Try
    End Sub
    Sub Importar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnImportar.Enabled = True
        ' An error takes precedence over Importado, so a failed run never reports success.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        If Importado Then
            AlertControl1.Show(Me, "Importado", "Se importo los Buenos Contribuyentes", "Ok", My.Resources.ok)
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No se importo los Buenos Contribuyentes", "error", My.Resources.problema)
        End If
    End Sub
    Sub Exportar()
        ' GetTempFileName creates an empty temporary file; appending the suffix makes the export a
        ' second, separate file next to it.
        Dim Archivo_Temporal As String = My.Computer.FileSystem.GetTempFileName + "_Buenos_Contribuyentes.xls"
        GridView1.ExportToXls(Archivo_Temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program the system associates with .xls.
        System.Diagnostics.Process.Start(Archivo_Temporal)
    End Sub
End Class
