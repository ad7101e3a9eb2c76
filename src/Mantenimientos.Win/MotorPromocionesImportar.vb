' Implements a wizard form that imports promotion data from an .xls file into a DataTable and
' returns it through Tabla. The user picks a file, which enables Next on the first page. Clicking
' Next there starts a background worker, which fills TB with the loader for the current Entity. On
' completion the second page's Next is enabled only if TB has rows. Finish copies TB into Tabla
' and closes the form, so Entity must be set before the form loads and is read again during the
' import.
Imports TelviZo.BusinessLogic

Public Class MotorPromocionesImportar

    ''' <summary>
    ''' Setea la tabla resultante dentro del asistente
    ''' </summary>
    ''' <remarks></remarks>
    Dim TB As New DataTable

    Public Property Tabla As DataTable

    ''' <summary>
    ''' Expected to be "DNI", "Producto" or "Producto Combos". With any other value no loader runs
    ''' and TB keeps its initial empty table, so ValidarHoja2 reports no data.
    ''' </summary>
    Public Property Entity As String


    ''' <summary>
    ''' Abre el Dialogo para buscar el archivo
    ''' </summary>
    ''' <remarks></remarks>
    Sub Abrir()
        OpenFileDialog1.DefaultExt = "*.xls"
        OpenFileDialog1.Filter = "Excel .xls | *.xls"
        ' On cancel, the previous file name and Next state stay unchanged.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        txtNombreArchivo.EditValue = OpenFileDialog1.FileName
        ValidarHoja1()
    End Sub

    Sub ValidarHoja1()
        ' An empty name leaves AllowNext as it was.
        If txtNombreArchivo.EditValue = "" Then
            Exit Sub
        End If
        WizardPage1.AllowNext = True
    End Sub

    'http://www.experts-exchange.com/Programming/Languages/.NET/Visual_Basic/Q_23462995.html
    ''' <summary>
    ''' Determina el numero correspondiente a la columna, siendo A=1, Z=26, AA=27, BA=53, etc.
    ''' </summary>
    ''' <param name="Nombre">Nombre de la Columna</param>
    Public Shared Function Columna(ByVal Nombre As String) As Short
        Nombre = Nombre.ToUpper()
        If Nombre.Length > 1 Then
            ' Only the first two characters are read. For example, "AB" gives 1 * 26 + 2 = 28.
            Return (Columna(Nombre(0)) * 26) + (Columna(Nombre(1)))

        Else
            ' A single letter maps from its character code, so "C" gives 67 - 64 = 3.
            Return Asc(Nombre) - 64
        End If
    End Function

    Private Sub WizardControl1_FinishClick(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        fin()

    End Sub

    Private Sub WizardControl1_NextClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick

        ' Only leaving the first page triggers the import. Leaving the second page does nothing
        ' here.
        Select Case e.Page.Name
            Case "WizardPage1"
                Hoja2()
            Case "WizardPage2"
        End Select

    End Sub

    Sub fin()
        Tabla = TB
        ' Marks that the form was closed through Finish.
        Me.Tag = "1"
        Me.Close()

    End Sub

    Sub Hoja2()

        ' Both Next buttons stay disabled until ValidarHoja2 decides whether the loaded table is
        ' usable.
        WizardPage1.AllowNext = False
        WizardPage2.AllowNext = False

        If IO.File.Exists(txtNombreArchivo.EditValue) = False Then
            AlertControl1.Show(Me, "No se encontro el archivo", "No se pudo leer el archivo : " & txtNombreArchivo.EditValue, "Error", My.Resources.problema)
            Exit Sub
        End If



        WizardPage2.AllowBack = False
        mpProgreso.Visible = True

        ' Runs Hoja2_Inicio through DoWork. RunWorkerCompleted then restores Back and validates
        ' the result.
        BackgroundWorker1.RunWorkerAsync()

    End Sub


    Sub Hoja2_Inicio()


        ' The checks are independent, so at most one matches a given Entity value.
        If Entity = "DNI" Then
            TB = Excel_BL.MotorPromocionesDNI(txtNombreArchivo.EditValue)
        End If
        If Entity = "Producto" Then
            TB = Excel_BL.MotorPromocionesProducto(txtNombreArchivo.EditValue)
        End If

        If Entity = "Producto Combos" Then
            TB = Excel_BL.MotorPromocionesProductoCombos(txtNombreArchivo.EditValue)
        End If

    End Sub

    Sub Hoja2_Fin()
        mpProgreso.Visible = False
        WizardPage2.AllowBack = True

        ValidarHoja2()

    End Sub

    Sub ValidarHoja2()


        ' TB is Nothing when the worker raised an error, and also when the loader returned
        ' Nothing.
        If TB Is Nothing Then
            AlertControl1.Show(Me, "Error leendo archivo", "Verifique los datos, nombre de la hoja del archivo", "Error", My.Resources.problema)
            WizardPage2.AllowNext = False
            Exit Sub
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

    Private Sub btnAbrir_Click(sender As Object, e As EventArgs) Handles btnAbrir.Click
        Abrir()

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Hoja2_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Any loader exception is turned into a Nothing table, so the user sees the read-error
        ' alert instead of a crash.
        If e.Error IsNot Nothing Then
            TB = Nothing
        End If
        Hoja2_Fin()
    End Sub

    Private Sub MotorPromocionesDNIImportar_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sets the welcome title and expected column layout from Entity, which therefore has to be
        ' assigned before Load.
        If Me.Entity = "DNI" Then
            WelcomeWizardPage1.Text = "Motor Promociones DNI"
            LabelControl2.Text = "El orden de las columnas debe ser ""A"" => DNI. Las columnas no deben tener titulos."
        End If

        If Me.Entity = "Producto" Then
            WelcomeWizardPage1.Text = "Motor Promociones Lista de Productos"
            LabelControl2.Text = "El orden de las columnas debe ser ""A"" => Codigo Producto , ""B"" => Descuento % y ""C"" => Precio Oferta. Las columnas no deben tener titulos."
        End If

        If Me.Entity = "Producto Combos" Then
            WelcomeWizardPage1.Text = "Motor Promociones Combos"
            LabelControl2.Text = "El orden de las columnas debe ser ""A"" => Codigo Producto 1 , ""B"" => Codigo Producto 2 , ""C"" => Codigo Producto 3 , ""D"" => Codigo Producto 4 y ""E"" => Precio Oferta. Las columnas no deben tener titulos."

        End If

    End Sub
End Class
