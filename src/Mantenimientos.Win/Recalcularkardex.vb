' Recalculates the kardex of each product in a chosen warehouse for a chosen year, one product per
' background pass, so the form stays responsive. A confirmed run starts BackgroundWorker2. Its
' completion loads the product list into TB and starts BackgroundWorker3. Each BackgroundWorker3
' pass recalculates the row at Posicion, and its completion advances Posicion, updates progress
' and restarts the same worker until the list is exhausted, then closes the form. TB, Posicion,
' IdAlmacen, Anio and Msje_Error are shared between the UI thread and the running worker, and each
' worker is started only from the previous completion handler.
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class Recalcularkardex
    ''' <summary>
    ''' Product rows to recalculate, read by column name codigo_producto and idalmacen; replaced
    ''' whenever Kardex_Fin reloads the list.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBAlmacenes As New DataTable
    Dim Recalcular_Kardex As Boolean
    ''' <summary>
    ''' Gate set by Kardex_Inicio; Kardex_Fin loads the product list and starts the per-product loop
    ''' only while it is True.
    ''' </summary>
    Dim Recalcular_Kardex_Inicio As Boolean
    Dim Codigo_Producto As String
    ''' <summary>
    ''' Message of the last exception caught on a worker thread; an empty string means the pass
    ''' succeeded, and every Inicio method clears it before working.
    ''' </summary>
    Dim Msje_Error As String
    Dim IdAlmacen As Integer
    Dim Anio As Integer
    ''' <summary>
    ''' Zero-based index into TB of the row being recalculated; a value above the progress bar
    ''' maximum means every row is done.
    ''' </summary>
    Dim Posicion As Integer
    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    ''' <summary>
    ''' Asks only about the first busy worker, checked in the order 1, 2, 3. Yes requests
    ''' cancellation and lets the close proceed, while No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar el Recalculo de Stock?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker2.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar el Recalculo de Stock?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker3.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar el Recalculo de Stock?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' BackgroundWorker.CancelAsync throws InvalidOperationException unless the worker
                ' supports cancellation, so the flag is set right before the call.
                BackgroundWorker3.WorkerSupportsCancellation = True
                BackgroundWorker3.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnImportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick
        proceso2()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Procesar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Procesar_Fin()
    End Sub


    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Kardex_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Kardex_Fin()
    End Sub

    Private Sub Tran_Saldos_Iniciales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BackgroundWorker3_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        procesoInicio2()
    End Sub

    Private Sub BackgroundWorker3_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        ' After a cancelled close or a disposed form, this stops the loop here, so it neither
        ' restarts the worker nor touches controls.
        If BackgroundWorker3.CancellationPending OrElse Me.IsDisposed Then Exit Sub
        procesoFin2()
    End Sub

#Region "METODOS"

    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Inicio()
        ValidaUsuario()
        Try
            spAnio.EditValue = Now.Year
            'Busco los almacenes
            TBAlmacenes = Almacen_BL.Lista_CB_Externo(False, "", 0)
            cbAlmacen.Properties.DataSource = TBAlmacenes
            ' Only the POS_Online module preselects a warehouse; other modules leave the combo
            ' empty.
            If Idmodulo = TelviZo.BusinessEntities.General.eModulo.POS_Online Then
                almacenPorDefecto()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Procesar()
        ' With no warehouse selected, IdAlmacen 0 is what the later listing and recalculation
        ' calls receive.
        If cbAlmacen.EditValue = Nothing Then
            IdAlmacen = 0
        Else
            IdAlmacen = CInt(cbAlmacen.EditValue)
        End If
        Dim box As New Mensaje_Confirmacion
        box.Titulo = "Recalcula Kardex"
        box.Mensaje = "¿Esta seguro que desea Recalcular el Kardex?"
        box.ShowDialog()
        ' The run starts only when the dialog's Tag is "1" and Respuesta is True; any other answer
        ' leaves the form unchanged.
        If box.Tag = "1" Then
            If box.Respuesta = True Then
                Anio = CInt(spAnio.EditValue)

                btnProcesar.Enabled = False
                MarqueeProgressBarControl1.Visible = True


                BackgroundWorker2.RunWorkerAsync()
            End If
        End If
    End Sub


    Public Sub Procesar_Inicio()
        Msje_Error = ""
        Try
            ' Recalculates by warehouse and year in one call; Posicion is not used, so each pass
            ' of this loop repeats the same request.
            Recalcular_Kardex = Pro_Logistica_BL.Recalcular(IdAlmacen, Anio)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Procesar_Fin()
        ' Unlike procesoFin2, an error here ends the loop and re-enables the button.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            btnProcesar.Enabled = True
            ProgressBarControl1.Visible = False
            Exit Sub
        End If
        ' Same advance-and-restart logic as procesoFin2, but it restarts BackgroundWorker1.
        Posicion = Posicion + 1
        If Posicion > ProgressBarControl1.Properties.Maximum Then
            btnProcesar.Enabled = True
            ProgressBarControl1.Visible = False
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex se realizo con exito", "Ok", My.Resources.ok)
            Salir()
        Else
            ProgressBarControl1.Position = Posicion
            lbProducto.Text = "Codigo de Producto: " & TB.Rows(Posicion).Item("codigo_producto")
            Me.Text() = "Recalcular " & Format(1 - ((TB.Rows.Count - Posicion) / TB.Rows.Count), "p")
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub


    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Kardex_Inicio()
        Msje_Error = ""
        Try
            Recalcular_Kardex_Inicio = True
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Kardex_Fin()
        Try
            ' The button and marquee are reset first so that an error exit leaves the form usable;
            ' the button is disabled again below if the loop starts.
            btnProcesar.Enabled = True
            MarqueeProgressBarControl1.Visible = False
            If Msje_Error <> "" Then
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
                Exit Sub
            End If

            If Recalcular_Kardex_Inicio = True Then
                TB = Pro_Logistica_BL.listaProductosParaREcalculo(IdAlmacen)
                btnProcesar.Enabled = False
                ProgressBarControl1.Visible = True
                ' Maximum is the last row index, so the loop ends when Posicion passes it. With an
                ' empty list it is -1: the first pass fails on the missing row, and procesoFin2
                ' reports the error and then finishes because 1 exceeds -1.
                ProgressBarControl1.Properties.Maximum = TB.Rows.Count - 1
                Posicion = 0

                BackgroundWorker3.RunWorkerAsync()

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub proceso2()
        If cbAlmacen.EditValue = Nothing Then
            IdAlmacen = 0
        Else
            IdAlmacen = CInt(cbAlmacen.EditValue)
        End If
        Dim box As New Mensaje_Confirmacion
        box.Titulo = "Recalcula Kardex"
        box.Mensaje = "¿Esta seguro que desea Recalcular el Kardex?"

        box.ShowDialog()
        If box.Tag = "1" Then
            If box.Respuesta = True Then
                Anio = CInt(spAnio.EditValue)

                btnProcesar.Enabled = False
                MarqueeProgressBarControl1.Visible = True

                BackgroundWorker2.RunWorkerAsync()
            End If
        End If
    End Sub


    Public Sub procesoInicio2()
        Msje_Error = ""
        Try
            ' The warehouse comes from the row, not the combo, so with IdAlmacen 0 each row uses
            ' its own warehouse. The end date text is written day first, and CDate follows the
            ' current culture, so it reads as 31 December only under a day/month culture.
            Recalcular_Kardex = ConsultasStock_BL.Kardex_Producto_Recalculo(CStr(TB.Rows(Posicion).Item("codigo_producto")), CStr(TB.Rows(Posicion).Item("idalmacen")), CDate("01/01/" & Anio), CDate("31/12/" & Anio))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub procesoFin2()
        ' An error for one product is shown but does not stop the loop; the next product is still
        ' processed.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        End If

        ' Example with 4 rows: Maximum is 3. After row 0 finishes, Posicion is 1 and the loop
        ' continues. After row 3 finishes, Posicion is 4, which exceeds 3, so the success alert
        ' shows and the form closes.
        Posicion = Posicion + 1
        If Posicion > ProgressBarControl1.Properties.Maximum Then
            btnProcesar.Enabled = True
            ProgressBarControl1.Visible = False
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex se realizo con exito", "Ok", My.Resources.ok)
            Salir()
        Else
            ProgressBarControl1.Position = Posicion
            lbProducto.Text = "Codigo de Producto: " & TB.Rows(Posicion).Item("codigo_producto")
            ' Percentage of rows already finished: with 4 rows and Posicion 1, 1 - (4 - 1) / 4 =
            ' 0.25, which the "p" format shows as about 25%.
            Me.Text() = "Recalcular " & Format(1 - ((TB.Rows.Count - Posicion) / TB.Rows.Count), "p")

            BackgroundWorker3.RunWorkerAsync()

        End If
    End Sub

    Public Sub almacenPorDefecto()

        If Val(Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then ' Es Matriz y Almacen Principal
            ' Val yields 0 for a missing or non-numeric setting, so only a positive numeric
            ' idsucursal is applied, and its raw text becomes the combo value.
            cbAlmacen.EditValue = Configuration.ConfigurationManager.AppSettings("idsucursal")
        End If


    End Sub


#End Region

End Class
