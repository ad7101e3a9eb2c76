' Shows a grid of sample records for one client, one warehouse and a date range, and runs actions
' on the focused row. On load, the warehouse combo is filled and the dates default to the current
' month so far. actualizar checks the filters, turns on the progress indicator and disables
' toolbar buttons before starting the hiloDatos BackgroundWorker. The worker fills TB, or records
' an exception in msg_error, and its completion handler re-enables the UI and binds TB to the
' grid. Dialog-based actions refresh the grid only when the dialog sets Tag to "1".
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class ControlMuestrasEdit
    ''' <summary>
    ''' Result of the last query. It is written on the worker thread in actualizar_inicio and bound
    ''' to the grid on the UI thread in actualizar_fin, only after the worker has finished.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBAlmacenes As New DataTable
    ''' <summary>
    ''' Carries the exception message from the background query to the completion handler. Nothing
    ''' or empty means success, and it is cleared after being shown so the next run starts clean.
    ''' </summary>
    Dim msg_error As String
    Dim filtro As String
    Dim BL As New TelviZo.BusinessLogic.Kardex_BL
    Dim _IdPersona As Integer
    Dim _IdAlmacen As String
    Dim _FechaInicio As DateTime
    Dim _FechaFin As DateTime
    Dim _Codigo_Producto As String
    Dim _Padre As ControlMuestras
    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(ByVal value As Integer)
            _IdPersona = value
        End Set
    End Property

    Public Property IdAlmacen() As String
        Get
            Return _IdAlmacen
        End Get
        Set(ByVal value As String)
            _IdAlmacen = value
        End Set
    End Property

    Public Property FechaInicio() As DateTime
        Get
            Return _FechaInicio
        End Get
        Set(ByVal value As DateTime)
            _FechaInicio = value
        End Set
    End Property

    Public Property FechaFin() As DateTime
        Get
            Return _FechaFin
        End Get
        Set(ByVal value As DateTime)
            _FechaFin = value
        End Set
    End Property

    Public Property Codigo_Producto() As String
        Get
            Return _Codigo_Producto
        End Get
        Set(ByVal value As String)
            _Codigo_Producto = value
        End Set
    End Property

    Public Property Padre() As ControlMuestras
        Get
            Return _Padre
        End Get
        Set(ByVal value As ControlMuestras)
            _Padre = value
        End Set
    End Property

    ''' <summary>
    ''' Example: if today is day 17, the range runs from day 1 to day 17 of the current month, both
    ''' at midnight.
    ''' </summary>
    Public Sub inicio()
        TBAlmacenes = Almacen_BL.Lista_CB_Externo(False, "", 0)
        cbAlmacen.Properties.DataSource = TBAlmacenes
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
    End Sub

    Public Sub nuevo()
        Dim frm As New Liquidaciones
        frm.ShowDialog()
        ' Refreshes only when the dialog marked a change by setting Tag to "1"; cancelling leaves
        ' the grid as is.
        If frm.Tag = "1" Then actualizar()
    End Sub

    Public Sub editar()
        ' Returns early when the Edit button is hidden, so double-clicking the grid, which also
        ' calls editar, follows the same rule.
        If btnEditar.Visibility <> BarItemVisibility.Always Then Return
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim frm As New CriteriosExteriorEdit()
            frm.Id = gvPrincipal.GetFocusedRowCellValue("")
            frm.ShowDialog()
            If frm.Tag = "1" Then actualizar()
        End If
    End Sub

    Public Sub anular()
        ' Rows whose codigo_estado is "05" are skipped without any message. Other rows need
        ' confirmation, and BL.Anula receives both the row's idpartida and idauditoria.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                ' Only idpartida is sent for deletion. The grid is reloaded only on success, so a
                ' refused delete leaves the row visible.
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a separate .xls path, which Process.Start then opens with the program associated
        ' with that extension.
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        Process.Start(NombreArchivo)
    End Sub

    Public Sub auditoria()
        ' Without a focused row carrying idauditoria, only an alert is shown.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub


    Public Sub actualizar()
        ' Client is checked before warehouse. Each failure focuses the missing control and exits
        ' before the worker starts, so the buttons never stay disabled.
        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar un cliente", My.Resources.Resources.problema)
            busCliente.Focus()
            Exit Sub
        End If
        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar un almacén", My.Resources.Resources.problema)
            cbAlmacen.Focus()
            Exit Sub
        End If
        beProgreso.Visibility = BarItemVisibility.Always
        ' Disabling toolbar buttons keeps them from starting another query while the worker is
        ' busy, since RunWorkerAsync throws if the BackgroundWorker is already running.
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Only BarLargeButtonItem entries with an empty or unset Tag are toggled. Giving a button any
    ''' Tag value leaves its enabled state untouched by this method.
    ''' </summary>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each objeto As Object In BarManager1.Items
            If TypeOf objeto Is DevExpress.XtraBars.BarLargeButtonItem Then
                If objeto.tag = "" Then objeto.enabled = sw
            End If
        Next objeto
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread and reads the filter controls from there. If the result
            ' lacks an ID column, setting Sort throws and that message ends up in msg_error.
            TB = Kardex_BL.Detalle_Muestra(busCliente.Codigo, deFechaInicio.EditValue, deFechaFin.EditValue, cbAlmacen.EditValue)
            TB.DefaultView.Sort = "ID DESC"
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        ' Progress and buttons are restored before the error check, so the form is usable after a
        ' failed query. On error the grid keeps its previous data.
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub
    ''' <summary>
    ''' The toolbar handlers only forward to the public action methods.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' DoWork does the data access and RunWorkerCompleted updates the UI; this split keeps grid
    ''' binding on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        actualizar()
    End Sub

    ''' <summary>
    ''' inicio must run before a refresh, because the warehouse combo is empty until then and
    ''' actualizar would refuse to run.
    ''' </summary>
    Private Sub ControlMuestras_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Wired to DoubleClick despite its name, so double-clicking a row opens the edit dialog
    ''' through the same checks as the Edit button.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

    ''' <summary>
    ''' Search button runs the same validated refresh as the toolbar's refresh button.
    ''' </summary>
    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

End Class
