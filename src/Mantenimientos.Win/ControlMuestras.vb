' Shows the rows returned by Kardex_BL.Listar_Muestra for one client, warehouse and date range,
' adds a computed SALDO column to them, and offers edit, void, delete, Excel export and audit
' actions on the focused grid row. On load, inicio fills the warehouse lookup and sets default
' dates. actualizar checks the filters, locks the controls and starts the hiloDatos background
' worker. actualizar_inicio runs inside the worker and leaves either a new table in TB or an error
' text in msg_error. actualizar_fin runs when the worker completes, unlocks the controls and then
' binds TB or reports the error.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms
Public Class ControlMuestras
    ''' <summary>
    ''' Result table shared by the two halves of a refresh: actualizar_inicio replaces it, and
    ''' actualizar_fin alone binds it to the grid.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBAlmacenes As New DataTable
    ''' <summary>
    ''' Carries the exception text from the worker to actualizar_fin; an empty or unset value means
    ''' the last query succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.Kardex_BL
    Public Sub inicio()
        TBAlmacenes = Almacen_BL.Lista_CB_Externo(False, "", 0)
        cbAlmacen.Properties.DataSource = TBAlmacenes
        ' TB is still empty here, so this call only adds the SALDO column.
        Saldo()
        ' Default range runs from the first of the current month to today; on the 17th of a month
        ' that is the 1st to the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
    End Sub
    Public Sub Saldo()
        ' Saldo runs on every new table, so the guard adds the column only when the table lacks it
        ' and avoids a duplicate-column error.
        If Not TB.Columns.Contains("SALDO") Then
            TB.Columns.Add("SALDO", GetType(Decimal))
            TB.AcceptChanges()
        End If
        For Each f As DataRow In TB.Rows
            ' Balance is outgoing minus incoming quantity, e.g. CANTIDAD_SALIDA 10 and
            ' CANTIDAD_INGRESO 4 give SALDO 6.
            f("SALDO") = f("CANTIDAD_SALIDA") - f("CANTIDAD_INGRESO")
        Next
    End Sub
#Region "Funciones"
    Public Sub nuevo()
        Dim f As New Liquidaciones
        f.ShowDialog()
        ' The dialog marks a saved change by setting its Tag to "1"; only then is the list
        ' reloaded.
        If f.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' Needs a focused row with a product code; the editor receives the current client,
            ' warehouse and dates so it works on the same filter.
            If gvPrincipal.GetFocusedRowCellValue("CODIGO_PRODUCTO") <> Nothing Then
                Dim f As New ControlMuestrasEdit()
                f.MdiParent = Me.MdiParent
                f.Padre = Me
                f.Codigo_Producto = gvPrincipal.GetFocusedRowCellValue("CODIGO_PRODUCTO")
                f.IdPersona = busCliente.Codigo
                f.IdAlmacen = cbAlmacen.EditValue
                f.FechaInicio = deFechaInicio.EditValue
                f.FechaFin = deFechaFin.EditValue
                f.Show()
                If f.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "05" get no confirmation and are not voided.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                ' Anula gets the row's idpartida and idauditoria; its Boolean result picks the
                ' success or denial alert, and only success reloads the list.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        ' Delete needs a focused row that has an idpartida.
        If gvPrincipal.GetFocusedRowCellValue("idpartida") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub exportar()
        Dim nomFile As String
        ' GetTempFileName creates an empty temp file; the suffix makes a new path beside it, and
        ' Process.Start then opens that .xls with its associated program.
        nomFile = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(nomFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(nomFile)
    End Sub
    Public Sub auditoria()
        ' The audit view opens only for a row that has an audit id; otherwise the user gets a
        ' warning.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' Client is checked before warehouse; the first missing one gets an alert and the focus,
        ' and no query starts.
        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar un cliente", My.Resources.problema)
            busCliente.Focus()
        Else
            If cbAlmacen.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "Debe seleccionar un almacén", My.Resources.problema)
                cbAlmacen.Focus()
            Else
                beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' Locking the controls before RunWorkerAsync stops a second refresh from starting
                ' while the worker is busy.
                bloqueaBotones(False)
                hiloDatos.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' sw False disables and True enables the editors, buttons and UC_Buscador_Nuevo controls
    ''' inside GroupControl1, plus the large bar buttons whose Tag is empty.
    ''' </summary>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        Dim tipo_validar As Boolean

        For Each control In GroupControl1.Controls

            tipo_validar = TypeOf control Is DevExpress.XtraEditors.LookUpEdit Or _
                           TypeOf control Is DevExpress.XtraEditors.SimpleButton Or _
                           TypeOf control Is DevExpress.XtraEditors.DateEdit Or _
                            TypeOf control Is DevExpress.XtraEditors.SpinEdit Or _
                            TypeOf control Is DevExpress.XtraEditors.TextEdit
            If tipo_validar Then
                control.enabled = sw
            End If
            tipo_validar = TypeOf control Is UC_Buscador_Nuevo
            If tipo_validar Then
                control.enabled = sw
            End If
        Next

        For Each btn In BarManager1.Items
            tipo_validar = TypeOf btn Is DevExpress.XtraBars.BarLargeButtonItem
            If tipo_validar Then
                Dim L As Boolean
                ' In VB a Nothing Tag equals "", so buttons with no Tag are toggled too; any
                ' button given a Tag keeps its state.
                L = btn.tag = ""
                If L Then
                    btn.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' If this throws, TB keeps its previous table and only the message is saved for
            ' actualizar_fin.
            TB = Kardex_BL.Listar_Muestra(busCliente.Codigo, deFechaInicio.EditValue, deFechaFin.EditValue, cbAlmacen.EditValue)
            Saldo()
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' An unset msg_error also compares equal to "", so it counts as success; after an error
        ' the message is shown once and cleared.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else

            ' The grid gets the new table only on success; BestFitColumns then sizes the columns
            ' to the loaded data.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub
#End Region

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread; the matching completion handler below does all the grid binding.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub ControlMuestrasEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid opens the same editor as the Edit button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
