' Lets the user pick an .xls file, reads it on a background worker into a DataTable, and returns
' the result to the caller. Abrir enables Next on the first page. Next on that page runs Hoja2,
' which checks the file exists and starts the worker. The worker fills TB through Excel_BL, but
' only when Entity is "Detalle Productos". On completion, Hoja2_Fin re-enables navigation and
' validates TB, and Finish copies TB into Tabla before closing.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel

Public Class DetalleProductosImportar
    ''' <summary>
    ''' Holds the sheet data; it is written on the worker thread and read on the UI thread. It
    ''' starts as an empty table, so if Entity does not match, validation reports "no data" instead
    ''' of a read error.
    ''' </summary>
    Private TB As New DataTable
#Region "Properties"
    Public Property Tabla As DataTable
    Public Property Entity As String
#End Region
#Region "Method Public"
    Public Sub Abrir()
        OpenFileDialog1.DefaultExt = ("*.xls")
        OpenFileDialog1.Filter = ("Excel .xls | *.xls")
        ' On cancel, the previous file name and the page's Next state stay unchanged.
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        txtNombreArchivo.EditValue = OpenFileDialog1.FileName
        ValidarHoja1()
    End Sub
    Public Sub ValidarHoja1()
        If txtNombreArchivo.EditValue = "" Then
            Exit Sub
        End If
        WizardPage1.AllowNext = True
    End Sub
    ''' <summary>
    ''' Converts a column letter to a 1-based index, e.g. "A" gives 65-65+1 = 1 and "AB" gives
    ''' 1*26+2 = 28; characters after the second are ignored.
    ''' </summary>
    Public Shared Function Columna(ByVal Nombre As String) As Int16

        Nombre = Nombre.ToUpper

        If Nombre.Length > 1 Then
            Return Columna(Nombre.Chars(0)) * 26 + Columna(Nombre.Chars(1))
        Else
            Return Asc(Nombre) - Asc("A") + 1
        End If
    End Function

#End Region
#Region "Methods Private"
    Private Sub WizardControl1_FinishClick(ByVal sender As Object, ByVal e As CancelEventArgs) Handles WizardControl1.FinishClick
        fin()
    End Sub
    Private Sub WizardControl1_NextClick(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick
        Select Case e.Page.Name
            Case "WizardPage1"
                Hoja2()
            Case "WizardPage2"
        End Select
    End Sub
#End Region

#Region "Hoja 3"
    Public Sub fin()
        Tabla = TB
        ' A Tag of "1" tells the caller that Finish was pressed and Tabla holds the imported rows.
        Me.Tag = "1"
        Me.Close()
    End Sub
#End Region
#Region "Hoja 2"
    Public Sub Hoja2()

        ' Both Next buttons stay off until ValidarHoja2 decides; a missing file leaves page 1
        ' blocked until Abrir selects another file.
        WizardPage1.AllowNext = False
        WizardPage2.AllowNext = False


        If Not System.IO.File.Exists(txtNombreArchivo.EditValue) Then
            AlertControl1.Show(Me, "No se encontro el archivo", "No se pudo leer el archivo : " & txtNombreArchivo.EditValue, "Error", My.Resources.problema)
            Exit Sub
        End If
        ' Back is disabled while the worker runs so the user cannot leave page 2 mid-read.
        WizardPage2.AllowBack = False
        mpProgreso.Visible = True
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    Public Sub Hoja2_Inicio()
        If Entity = "Detalle Productos" Then
            TB = Excel_BL.DetalleProductos(txtNombreArchivo.EditValue)
        End If

    End Sub
    Public Sub Hoja2_Fin()
        mpProgreso.Visible = False
        WizardPage2.AllowBack = True
        ValidarHoja2()
    End Sub
    Public Sub ValidarHoja2()

        If TB Is Nothing Then
            AlertControl1.Show(Me, "Error leendo archivo", "Verifique los datos, nombre de la hoja del archivo", "Error", My.Resources.problema)
            WizardPage2.AllowNext = False

        Else

            If TB.Rows.Count = 0 Then
                WizardPage2.AllowNext = False
                AlertControl1.Show(Me, "Error", "El Excel no tiene datos", "error", My.Resources.problema)
            Else
                WizardPage2.AllowNext = True
                AlertControl1.Show(Me, "Importacion completa", "Se termino de leer los datos previamente indicados, verifique", "OK", My.Resources.ok)
            End If

        End If

    End Sub
    Private Sub btnAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrir.Click
        Abrir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Hoja2_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' An exception thrown in DoWork arrives here; clearing TB makes ValidarHoja2 show the
        ' read-error alert.
        If e.Error IsNot Nothing Then
            TB = Nothing
        End If
        Hoja2_Fin()
    End Sub

#End Region

    Private Sub MotorPromocionesDNIImportar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Entity = "Detalle Productos" Then
            WelcomeWizardPage1.Text = "Detalle Productos"
            LabelControl2.Text = "El orden de las columnas debe ser ""A"" => Codigo Producto. Las columnas no deben tener titulos."
        End If

    End Sub

End Class
