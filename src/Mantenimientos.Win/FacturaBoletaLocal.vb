' Lets the user pick a date range and look up document headers, then browse the line details and
' cash movements of the focused header, and returns the chosen document to the caller. Buscar
' copies the dates and starts BackgroundWorker1, whose DoWork runs Buscar_Inicio and whose
' completion runs Buscar_Fin on the UI thread. The two share Tabla and Msje_Error. Changing the
' header selection reloads the two lower grids through BuscarDet. Aceptar copies the focused
' header's fields into the public properties and closes with Tag "1"; Salir closes with Tag "0".
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns

Partial Public Class FacturaBoletaLocal
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents btnAceptar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Filled from the date editors on the UI thread in Buscar, so the worker thread never reads
    ''' the controls.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Written by Buscar_Inicio on the worker thread and read by Buscar_Fin after completion, so
    ''' the two methods must run in that order.
    ''' </summary>
    Dim Tabla As DataTable
    Dim Codigo_Producto As String
    Dim Msje_Error As String

    Public Property numero_serie() As Integer
    Public Property idtransaccion() As Integer

    Private _Codigo_Documento As String
    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Private _FlagDocManual As String
    Public Property FlagDocManual() As String
        Get
            Return _FlagDocManual
        End Get
        Set(ByVal value As String)
            _FlagDocManual = value
        End Set
    End Property
    Private _Documento As String
    Public Property Documento() As String
        Get
            Return _Documento
        End Get
        Set(ByVal value As String)
            _Documento = value
        End Set
    End Property


    ''' <summary>
    ''' While a search is running, only a Yes answer lets the close go on, after requesting
    ''' cancellation. No or Cancel sets e.Cancel, which keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If BackgroundWorker1.IsBusy Then

            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()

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

    Private Sub Tran_VentaRapida_RecuperarDetalle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub Tran_VentaRapida_Documento_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub btnRecuperar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub
    Private Sub GridControl1_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' The accept button is disabled between Buscar and Buscar_Fin, so a double-click during a
        ' search does nothing.
        If Not btnAceptar.Enabled Then Exit Sub
        Aceptar()
    End Sub
    Private Sub GridView2_SelectionChanged1(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        BuscarDet()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Buscar_Fin()
    End Sub

    Sub CargarDatos()

        deFechaInicio.EditValue = Now
        deFechaFin.EditValue = Now
    End Sub


    Sub Buscar()
        ' RunWorkerAsync throws if the worker is already busy, so a second click during a search
        ' is ignored.
        If BackgroundWorker1.IsBusy Then Exit Sub
        fechaIni = CDate(deFechaInicio.EditValue)
        fechaFin = CDate(deFechaFin.EditValue)
        ' Shows the progress marquee and blocks accepting until Buscar_Fin restores both.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.btnAceptar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Sub Buscar_Inicio()

        ' Cleared first so an error from an earlier search does not mark this one as failed.
        Msje_Error = ""

        Try

            Me.Tabla = Documento_Caja_BL.ListaCabecera_Documento(Me.Codigo_Producto, Me.fechaIni, Me.fechaFin, Me.Codigo_Documento)

        Catch ex As Exception
            ' The exception is kept as text rather than raised on the worker thread, so Buscar_Fin
            ' can report it on the UI thread.
            Msje_Error = ex.Message
        End Try

    End Sub

    Sub Buscar_Fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnAceptar.Enabled = True

        ' On failure the header grid keeps its previous data. On success the detail grids are
        ' emptied because they belonged to the old selection.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()
            Me.GridControl2.DataSource = Nothing
            Me.GridControl3.DataSource = Nothing
        End If

    End Sub


    Sub BuscarDet()
        Try
            ' Details are keyed by the focused row's idtransaccion. Cash movements are keyed by
            ' its codigo_movimiento_caja, with Date.MinValue for both dates. A failing conversion
            ' or query is shown as an alert rather than thrown.
            Me.GridControl2.DataSource = Documento_Caja_BL.Listar_Todos_Detalles(CType(Me.GridView2.GetFocusedRowCellValue("idtransaccion"), Integer))
            GridView1.BestFitColumns()

            Me.GridControl3.DataSource = Documento_Caja_BL.Listar_Todos_Movimientos(CType(Me.GridView2.GetFocusedRowCellValue("codigo_movimiento_caja"), Integer), Date.MinValue, Date.MinValue)
            GridView3.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    Sub Aceptar()
        ' The focused row's idtransaccion is compared late-bound. A value of 0 or less goes to the
        ' alert branch, and the properties keep their earlier values.
        If Me.GridView2.GetFocusedRowCellValue("idtransaccion") > 0 Then
            Me._Codigo_Documento = CType(Me.GridView2.GetFocusedRowCellValue("codigo_documento"), String)
            Me._Documento = CType(Me.GridView2.GetFocusedRowCellValue("numero_documento"), String)
            Me.numero_serie = CType(Me.GridView2.GetFocusedRowCellValue("numero_serie"), Integer)
            Me._FlagDocManual = CType(Me.GridView2.GetFocusedRowCellValue("flag_pos_manual"), String)
            Me.idtransaccion = CType(Me.GridView2.GetFocusedRowCellValue("idtransaccion"), Integer)
            ' Tells the caller the dialog ended with an accepted selection; Salir sets "0" for a
            ' plain exit.
            Me.Tag = "1"
            Me.Close()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub
    Sub Salir()
        Me.Tag = "0"
        Me.Close()
    End Sub
    Sub Exportar()
        Dim sArchivoTemporal As String
        Dim sArchivoTemporal2 As String
        Dim sArchivoTemporal3 As String

        ' Only the grid view that has focus is exported, checked in the order headers, details,
        ' movements. If none has focus, nothing happens.
        If Me.GridView2.IsFocusedView Then
            ' GetTempFileName creates a uniquely named temporary file, and the suffix is appended
            ' to its full name. For example, a name ending in ".tmp" becomes one ending in
            ' ".tmp_Ventas.xls", so the export writes a separate file. Process.Start then opens it
            ' with the application associated with .xls.
            sArchivoTemporal = My.Computer.FileSystem.GetTempFileName & "_Ventas.xls"
            Me.GridView2.ExportToXls(sArchivoTemporal)

            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(sArchivoTemporal)
        ElseIf Me.GridView1.IsFocusedView Then
            ' Same approach for the detail grid, with its own suffix.
            sArchivoTemporal2 = My.Computer.FileSystem.GetTempFileName & "_Venta_Detalles.xls"
            Me.GridView1.ExportToXls(sArchivoTemporal2)

            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(sArchivoTemporal2)
        ElseIf Me.GridView3.IsFocusedView Then
            ' Same approach for the cash movement grid, with its own suffix.
            sArchivoTemporal3 = My.Computer.FileSystem.GetTempFileName & "_Venta_Formas_Pago.xls"
            Me.GridView3.ExportToXls(sArchivoTemporal3)

            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(sArchivoTemporal3)
        End If

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
