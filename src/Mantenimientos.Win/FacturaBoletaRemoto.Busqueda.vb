' Lets the user search document headers for a date range through Documento_Caja_Sede_Central_BL,
' view the focused header's detail lines and movements, and hand the chosen header back to the
' calling form. BackgroundWorker1 loads headers into GridControl1, and BackgroundWorker2 loads
' detail and movement tables into GridControl2 and GridControl3 whenever the GridView2 selection
' changes. Each DoWork handler stores its results and Flag_Conexion in form fields, and the
' matching RunWorkerCompleted handler binds them on the UI thread. The caller sets Con and
' Codigo_Documento before showing the form, then reads Tag ("1" accepted, "0" exited) and the
' selection properties afterwards.
Imports Reportes.Win
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Partial Public Class FacturaBoletaRemoto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only the first busy worker is asked about, because of the ElseIf. Answering Yes requests
    ''' cancellation and lets the form close, while No or Cancel sets e.Cancel and keeps the form
    ''' open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker2.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub Tran_VentaRapida_RecuperarDetalle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub Tran_VentaRapida_Documento_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub

    Private Sub btnRecuperar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        ' btnAceptar is disabled for the whole header search, so a double-click cannot accept a
        ' row from a grid that is still being reloaded.
        If Not btnAceptar.Enabled Then Exit Sub
        Aceptar()
    End Sub

    Private Sub GridView2_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        ' Each change of selection starts a new detail load, which is refused with an alert while
        ' either worker is running.
        BuscarDet()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

#Region "BackgroundWorker1"
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub
#End Region

#Region "BackgroundWorker2"
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        BuscarDet_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        BuscarDet_Fin()
    End Sub
#End Region

    Sub CargarDatos()
        deFechaInicio.EditValue = Now
        deFechaFin.EditValue = Now
    End Sub

    Sub Buscar()
        ' Both workers share Flag_Conexion, so only one query may run at a time. Starting a second
        ' would let one result overwrite the other's flag.
        If BackgroundWorker1.IsBusy Or BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
            Exit Sub
        End If

        ' The dates are copied into fields on the UI thread because Buscar_Inicio runs on the
        ' worker thread and reads only these fields.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue

        ' The progress item is shown and accepting is blocked until Buscar_Fin restores both.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnAceptar.Enabled = False

        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Sub Buscar_Inicio()
        Try
            ' This assigns the property itself, so the change persists. On the first search "069"
            ' becomes "026','069", and later searches pass that string through unchanged because
            ' it no longer equals "069".
            If Codigo_Documento = "069" Then Codigo_Documento = "026','069"
            Tabla = Documento_Caja_Sede_Central_BL.ListaCabecera_Documento(Codigo_Documento, fechaIni, fechaFin, Con)
            Flag_Conexion = True
        Catch ex As Exception
            ' Any exception is reduced to a false flag. Buscar_Fin then reports it as a lost
            ' connection, and Tabla keeps whatever it held before.
            Flag_Conexion = False
        End Try
    End Sub

    Sub Buscar_Fin()
        ' This runs on the UI thread via RunWorkerCompleted and re-enables the UI whether or not
        ' the query succeeded.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAceptar.Enabled = True
        If Flag_Conexion Then

            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()
            ' The detail grids are cleared because they belong to a header from the previous
            ' result set.
            GridControl2.DataSource = Nothing
            GridControl3.DataSource = Nothing

        Else
            AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central, vuelva a intentarlo", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
        End If
    End Sub

    Sub BuscarDet()
        If BackgroundWorker1.IsBusy Or BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
            Exit Sub
        End If

        ' The focused row's id is captured on the UI thread before the worker starts, since
        ' BuscarDet_Inicio reads only the field.
        Codigo_Transaccion = GridView2.GetFocusedRowCellValue("idtransaccion")
        BackgroundWorker2.RunWorkerAsync()

    End Sub

    Sub BuscarDet_Inicio()

        Try

            ' Both tables use the same transaction and connection. If the second call throws, the
            ' flag is false and neither table is bound, even if TB_Det was already replaced.
            TB_Det = Documento_Caja_Sede_Central_BL.ListaDetalle(Codigo_Transaccion, _Con)
            TB_FPV = Documento_Caja_Sede_Central_BL.ListaMovimiento(Codigo_Transaccion, _Con)
            Flag_Conexion = True
        Catch ex As Exception
            Flag_Conexion = False
        End Try
    End Sub

    Sub BuscarDet_Fin()

        ' Nothing needs restoring here because BuscarDet disables no controls.
        If Flag_Conexion Then
            GridControl2.DataSource = TB_Det
            GridControl3.DataSource = TB_FPV
            GridView1.BestFitColumns()
            GridView3.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Error", "Se perdio la conexion con la Sede Central, vuelva a intentarlo", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
        End If

    End Sub

    Sub Aceptar()

        ' A row counts as selected only when its idtransaccion is above zero. The focused row's
        ' values are then copied into the backing fields that the public properties return to the
        ' caller.
        If GridView2.GetFocusedRowCellValue("idtransaccion") > 0 Then
            _Numero_Documento = GridView2.GetFocusedRowCellValue("numero_documento")
            _Numero_Serie = GridView2.GetFocusedRowCellValue("numero_serie")
            _Codigo_Documento = GridView2.GetFocusedRowCellValue("codigo_documento")
            _FlagDocManual = GridView2.GetFocusedRowCellValue("flag_pos_manual")
            idtransaccion = GridView2.GetFocusedRowCellValue("idtransaccion")
            ' Tag "1" tells the caller a document was accepted, as opposed to the "0" set by
            ' Salir.
            Me.Tag = "1"
            Me.Close()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
            Exit Sub
        End If

    End Sub

    Sub Salir()
        ' The close can still be vetoed in FormClosing if a query is running and the user declines
        ' to cancel it.
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' This is set only by Aceptar, so it stays at its default when the form is exited through
    ''' Salir.
    ''' </summary>
    Public Property idtransaccion As Integer

    ''' <summary>
    ''' The connection string must be set before any search, because both workers pass it to
    ''' Documento_Caja_Sede_Central_BL.
    ''' </summary>
    Public Property Con() As String
        Get
            Return _Con
        End Get
        Set(ByVal value As String)
            _Con = value
        End Set
    End Property


    ''' <summary>
    ''' This serves both as the input filter for the header search and as an output that Aceptar
    ''' overwrites with the accepted row's code.
    ''' </summary>
    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Public Property FlagDocManual() As String
        Get
            Return _FlagDocManual
        End Get
        Set(ByVal value As String)
            _FlagDocManual = value
        End Set
    End Property

    Public Property Numero_Serie() As Integer
        Get
            Return _Numero_Serie
        End Get
        Set(ByVal value As Integer)
            _Numero_Serie = value
        End Set
    End Property

    Public Property Numero_Documento() As Integer
        Get
            Return _Numero_Documento
        End Get
        Set(ByVal value As Integer)
            _Numero_Documento = value
        End Set
    End Property

    Sub Exportar()
        ' Only the grid view holding focus is exported, and nothing happens if none does. The
        ' suffix is appended to a fresh temp file name, and the resulting file is opened with its
        ' associated application.
        If GridView2.IsFocusedView Then
            Dim filname As String = My.Computer.FileSystem.GetTempFileName() & "_Ventas.xls"
            GridView2.ExportToXls(filname)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", Global.Mantenimientos.Win.My.Resources.Resources.ok)
            System.Diagnostics.Process.Start(filname)
        ElseIf GridView1.IsFocusedView Then
            Dim filname As String = My.Computer.FileSystem.GetTempFileName() & "_Venta_Detalles.xls"
            GridView1.ExportToXls(filname)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", Global.Mantenimientos.Win.My.Resources.Resources.ok)

            System.Diagnostics.Process.Start(filname)
        ElseIf GridView3.IsFocusedView Then
            Dim filname As String = My.Computer.FileSystem.GetTempFileName() & "_Venta_Formas_Pago.xls"
            GridView3.ExportToXls(filname)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", Global.Mantenimientos.Win.My.Resources.Resources.ok)

            System.Diagnostics.Process.Start(filname)
        End If


    End Sub

End Class
