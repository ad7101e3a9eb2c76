' Wizard form that lets the user pick an .xls file, reads it into a DataTable on a background
' worker, and hands the table back through Tabla. Control flows from btnAbrir through Abrir and
' ValidarHoja1, which enable Next. Next on the first page calls Hoja2, which starts the worker.
' The worker's DoWork runs Hoja2_Inicio, and its completion runs Hoja2_Fin, which calls
' ValidarHoja2. Those steps share the TB field, and fin copies it into Tabla when the wizard
' finishes.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports System.Data.OleDb
Imports Reportes.Win
Imports System.Drawing.Imaging
Imports Utilitarios

Public Class SkuClientesImportar
    ''' <summary>
    ''' Starts as an empty table, so ValidarHoja2 reports no data if nothing replaces it.
    ''' </summary>
    Dim TB As New DataTable

#Region "Propiedades"

    Public Property Tipo_Validador As eImportar_Excel
    Public Property Tabla As DataTable

#End Region

#Region "Sub"

    Sub Abrir()
        OpenFileDialog1.DefaultExt = "*.xls"
        OpenFileDialog1.Filter = "Excel .xls | *.xls"
        ' A cancelled dialog leaves the current file name and page state unchanged.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
        Else
            txtNombreArchivo.EditValue = OpenFileDialog1.FileName
            ValidarHoja1()
        End If
    End Sub

    Sub ValidarHoja1()
        If txtNombreArchivo.EditValue = "" Then
            Exit Sub
        Else
            WizardPage1.AllowNext = True
        End If
    End Sub

    ''' <summary>
    ''' Turns a spreadsheet column letter into its 1-based index, e.g. "AB" gives 1*26 + 2 = 28 and
    ''' "c" gives 3. Only the first two characters of a longer name are read.
    ''' </summary>
    Public Shared Function Columna(ByVal Nombre As String) As Int16
        Nombre = Nombre.ToUpper()
        If Nombre.Length > 1 Then
            Return Columna(Nombre(0)) * 26 + Columna(Nombre(1))
        Else
            Return Asc(Nombre) - Asc("A") + 1
        End If
    End Function

#End Region

#Region "Click"

    Private Sub WizardControl1_FinishClick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        fin()
    End Sub

    Private Sub WizardControl1_NextClick(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick
        Select Case e.Page.Name
            Case "WizardPage1"
                Hoja2()
            ' The second page needs no action on Next; its AllowNext is managed by ValidarHoja2.
            Case "WizardPage2"

        End Select
    End Sub

    Sub fin()
        Tabla = TB
        ' Tag "1" marks that the wizard was finished rather than simply closed.
        Me.Tag = "1"
        Me.Close()
    End Sub

#End Region

#Region "Importar Excel"

    Sub Hoja2()
        ' Both Next buttons stay disabled until the background read finishes, and Back is locked
        ' as well so the user cannot leave mid-read.
        WizardPage1.AllowNext = False
        WizardPage2.AllowNext = False
        If Not System.IO.File.Exists(txtNombreArchivo.EditValue) Then
            AlertControl1.Show(Me, "No se encontro el archivo", "No se pudo leer el archivo : " & txtNombreArchivo.EditValue, "Error", My.Resources.problema)
        Else
            WizardPage2.AllowBack = False
            mpProgreso.Visible = True
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

#Region "Hoja Vendedores"
    Sub Hoja2_Inicio()
        ' Only validator value 0 loads data; any other value leaves TB as it was.
        If _Tipo_Validador = 0 Then
            TB = Excel_BL.skuClientes(txtNombreArchivo.EditValue)
        End If
    End Sub
    Sub Hoja2_Fin()
        mpProgreso.Visible = False
        WizardPage2.AllowBack = True
        ValidarHoja2()
    End Sub

    Sub ValidarHoja2()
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
#End Region

#End Region

#Region "Background"
    Private Sub btnAbrir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAbrir.Click
        Abrir()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Hoja2_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' An exception during the read clears TB, so ValidarHoja2 reports a file-read error
        ' instead of stale data.
        If e.Error IsNot Nothing Then
            TB = Nothing
        End If
        Hoja2_Fin()
    End Sub

#End Region

End Class
