' Runs a two-page wizard that imports an .xls spreadsheet into a DataTable for the caller. On the
' first page the user picks a file. Clicking Next checks that the file exists and reads it on a
' BackgroundWorker, then turns navigation back on and reports whether any rows came back.
' Finishing copies the loaded table into Tabla and sets Tag to "1" before closing, so a caller can
' check Tag and then read Tabla.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraEditors
Imports System.IO

Public Class LiquidacionTortevexImportar
    ''' <summary>
    ''' TB is filled on the worker thread and then read by the UI handlers. It starts as an empty
    ''' table, not Nothing.
    ''' </summary>
    Dim TB As New DataTable

    Private _Tipo_Validador As eImportar_Excel
    Public Property Tipo_Validador() As eImportar_Excel
        Get
            Return _Tipo_Validador
        End Get
        Set(value As eImportar_Excel)
            _Tipo_Validador = value
        End Set
    End Property
    Private _Tabla As DataTable
    Public Property Tabla() As DataTable
        Get
            Return _Tabla
        End Get
        Set(value As DataTable)
            _Tabla = value
        End Set
    End Property

    Public Sub Abrir()
        Me.OpenFileDialog1.DefaultExt = "*.xls"
        Me.OpenFileDialog1.Filter = "Excel .xls | *.xls"
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Me.txtNombreArchivo.EditValue = Me.OpenFileDialog1.FileName
        ValidarHoja1()
    End Sub
    Public Sub ValidarHoja1()
        ' Next on the first page is turned on once a file name has been entered.
        If txtNombreArchivo.EditValue = "" Then Exit Sub
        WizardPage1.AllowNext = True
    End Sub

    Public Shared Function Columna(Nombre As String) As Int16
        Nombre = Nombre.ToUpper
        ' Turns a column letter into a 1-based number: "B" gives 66-64=2, and "AB" gives
        ' 1*26+2=28. Only the first two characters count.
        If Nombre.Length > 1 Then Return Columna(Nombre.Chars(0)) * 26 + Columna(Nombre.Chars(1))
        Return Asc(Nombre) - 64
    End Function

    Private Sub WizardControl1_FinishClick(sender As Object, e As ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        fin()
    End Sub
    Private Sub WizardControl1_NextClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick
        Select Case e.Page.Name
            Case "WizardPage1"
                Hoja2()
            Case "WizardPage2"
        End Select
    End Sub

    Public Sub fin()
        Tabla = TB
        Me.Tag = "1"
        Me.Close()
    End Sub

    Public Sub Hoja2()
        ' Next is turned off on both pages first, so the user cannot move forward while the file
        ' is missing or still loading.
        WizardPage1.AllowNext = False
        WizardPage2.AllowNext = False
        If File.Exists(txtNombreArchivo.EditValue) = False Then
            AlertControl1.Show(Me, "No se encontro el archivo", "No se pudo leer el archivo : " & txtNombreArchivo.EditValue, "Error", My.Resources.problema)
            Exit Sub
        End If
        ' Back is locked while reading, so the user cannot change the file mid-load.
        WizardPage2.AllowBack = False
        mpProgreso.Visible = True
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub Hoja2_Inicio()
        ' Runs on the worker thread. For any type other than Simple, TB keeps whatever it already
        ' held.
        If _Tipo_Validador = eImportar_Excel.Simple Then
            TB = Excel_BL.ConsignacionTortevex(txtNombreArchivo.EditValue)
        End If
    End Sub
    Public Sub Hoja2_Fin()
        mpProgreso.Visible = False
        WizardPage2.AllowBack = True
        ValidarHoja2()
    End Sub
    Public Sub ValidarHoja2()
        ' Nothing means the read failed and zero rows means an empty sheet. Only a table with rows
        ' lets Next continue toward Finish.
        If TB Is Nothing Then
            AlertControl1.Show(Me, "Error leendo archivo", "Verifique los datos, nombre de la hoja del archivo", "Error", My.Resources.problema)
            WizardPage2.AllowNext = False
        ElseIf TB.Rows.Count = 0 Then
            WizardPage2.AllowNext = False
            AlertControl1.Show(Me, "Error", "El Excel no tiene datos", "error", My.Resources.problema)
        Else
            WizardPage2.AllowNext = True
            AlertControl1.Show(Me, "Importacion completa", "Se termino de leer los datos previamente indicados, verifique", "OK", My.Resources.ok)
        End If
    End Sub

    Private Sub btnAbrir_Click(sender As Object, e As EventArgs) Handles btnAbrir.Click
        Abrir()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Hoja2_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' An exception from the read sets TB to Nothing, so ValidarHoja2 shows the read-error
        ' alert instead of an earlier table.
        If e.Error IsNot Nothing Then
            TB = Nothing
        End If
        Hoja2_Fin()
    End Sub

End Class
