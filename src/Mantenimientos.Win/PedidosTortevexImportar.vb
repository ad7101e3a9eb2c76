' A two-page wizard that lets the user pick an .xls file, reads it into a DataTable on a
' background worker, and hands the table back through Tabla. Page 1 enables Next once a file name
' is set. Next then runs Hoja2, which checks that the file exists and starts the worker. The
' worker's completion handler validates the result and unlocks page 2. TB is written in DoWork and
' read only after RunWorkerCompleted, so the two threads never use it at the same time.
#Region "Imports"
Imports TelviZo.BusinessEntities.Definiciones
Imports System.IO
Imports TelviZo.BusinessLogic
#End Region
Public Class PedidosTortevexImportar

#Region "SubClases"

    ''' <summary>
    ''' Working table: starts empty, is replaced by the reader, is set to Nothing on a worker error,
    ''' and is copied to Tabla only on Finish.
    ''' </summary>
    Dim TB As New DataTable
    Public Property Tipo_Validador As eImportar_Excel
    Public Property Tabla As DataTable

#End Region

#Region "Capa Presentación"
    Public Sub Abrir()
        OpenFileDialog1.DefaultExt = "*.xls"
        OpenFileDialog1.Filter = "Excel .xls | *.xls"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Return
        Else
            txtNombreArchivo.EditValue = OpenFileDialog1.FileName
            ValidarHoja1()
        End If
    End Sub
    Public Sub ValidarHoja1()
        ' Next is only ever enabled here, never disabled, so an empty name leaves page 1 as it
        ' was.
        If txtNombreArchivo.EditValue = "" Then
            Return
        End If
        WizardPage1.AllowNext = True
    End Sub
    ''' <summary>
    ''' Converts a one- or two-letter column name to a 1-based index; only the first two characters
    ''' are read. Example: "ab" becomes "AB", giving 1*26 + 2 = 28.
    ''' </summary>
    Public Shared Function Columna(ByVal Nombre As String) As Short
        Nombre = Nombre.ToUpper()
        If Nombre.Length > 1 Then
            Columna = CShort(Columna(Nombre(0)) * 26 + Columna(Nombre(1)))
        Else
            Columna = CShort((Asc(Nombre) - 64))
        End If
        Return Columna
    End Function

#End Region

#Region "Capa Negocio"
    Private Sub WizardControl1_FinishClick(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        Me.fin()
    End Sub

    Private Sub WizardControl1_NextClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick
        Select Case e.Page.Name
            Case "WizardPage1"
                Me.Hoja2()
            Case "WizardPage2"
        End Select
    End Sub
    Public Sub fin()
        ' Tabla is assigned only here, so closing the form any other way leaves it unchanged.
        Tabla = TB
        Me.Tag = "1"
        Me.Close()
    End Sub
    Public Sub Hoja2()
        ' Both Next buttons stay locked while the file is checked and read, until ValidarHoja2
        ' decides the outcome.
        WizardPage1.AllowNext = False
        WizardPage2.AllowNext = False
        If Not File.Exists(txtNombreArchivo.EditValue) Then
            AlertControl1.Show(Me, "No se encontro el archivo", "No se pudo leer el archivo : " & txtNombreArchivo.EditValue, "Error", My.Resources.problema)
        Else
            ' Back is locked during the read and restored in Hoja2_Fin.
            WizardPage2.AllowBack = False
            mpProgreso.Visible = True
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. TB is replaced only for Tortevex; any other validator leaves the
    ''' empty table, which is reported as having no data.
    ''' </summary>
    Public Sub Hoja2_Inicio()
        If Me._Tipo_Validador = eImportar_Excel.Tortevex Then
            TB = Excel_BL.pedidosTortevex(txtNombreArchivo.EditValue)
        End If
    End Sub

    Public Sub Hoja2_Fin()
        mpProgreso.Visible = False
        WizardPage2.AllowBack = True
        Me.ValidarHoja2()
    End Sub

    Public Sub ValidarHoja2()
        ' Nothing means the read failed, zero rows means an empty sheet, and only a table with
        ' rows enables Finish's page.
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

#End Region

#Region "Capa Presentación Objetos"

    Private Sub btnAbrir_Click(sender As System.Object, e As System.EventArgs) Handles btnAbrir.Click
        Abrir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Hoja2_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            ' An exception from the reader lands here; clearing TB makes ValidarHoja2 report a
            ' read error instead of reusing an older table.
            TB = Nothing
        End If
        Hoja2_Fin()
    End Sub

#End Region

End Class
