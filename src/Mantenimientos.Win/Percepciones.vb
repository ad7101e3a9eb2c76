' Lists the transaction documents flagged for percepción between two dates, and lets the user
' create, edit, void, delete, export or audit the focused grid row. actualizar disables the bar
' buttons, shows the progress bar and starts the background worker hiloDatos. The worker's DoWork
' runs actualizar_inicio, which fills TB or stores the error in msg_error. Its completion runs
' actualizar_fin, which re-enables the buttons and binds the result. Edit forms trigger a reload
' on close only when they set their Tag to "1".
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Percepciones
    ''' <summary>
    ''' Holds the rows from the last load. It is written on the worker thread and bound to the grid
    ''' only after the worker completes.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Error text captured by the worker. A non-empty value means the last load failed, and
    ''' actualizar_fin clears it after showing it.
    ''' </summary>
    Private msg_error As String
    Private BL As New TelviZo.BusinessLogic.Documento_Transaccion_BL

#Region "Nuevo"

    Public Sub inicio()

        ' The default range runs from the first day of the current month to today. For example, on
        ' the 17th the range is the 1st to the 17th.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()

    End Sub
    Public Sub nuevo()

        Dim fr As New PercepcionesEdit
        fr.MdiParent = Me.MdiParent
        AddHandler fr.FormClosed, AddressOf edicion_cerrada
        fr.Show()


    End Sub
    Private Sub edicion_cerrada(sender As Object, e As FormClosedEventArgs)
        ' Tag is compared with the string "1". Any other value leaves the list as it is.
        If CType(sender, Form).Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        ' Editing is gated on the Editar button being visible, so a double-click on the grid also
        ' does nothing while that button is hidden.
        If Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then

            ' Skips when the focused row has no idtransaccion, for example when the grid is empty.
            If Me.gvPrincipal.GetFocusedRowCellValue("idtransaccion") <> Nothing Then
                Dim fr As New PercepcionesEdit
                fr.Id = Me.gvPrincipal.GetFocusedRowCellValue("idtransaccion")
                fr.MdiParent = Me.MdiParent
                AddHandler fr.FormClosed, AddressOf edicion_cerrada
                fr.Show()
            End If
        End If
    End Sub
    Public Sub anular()
        ' Rows whose CODIGO_ESTADO is "02" are never sent to confirmation; every other state is.
        If Me.gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO") <> "02" Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de anular el documento " & Me.gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta Then
                ' Voiding is keyed by idpartida and IDAUDITORIA, not by the idtransaccion that
                ' editing and deletion use. The list is reloaded only when Anula returns True.
                If BL.Anula(Me.gvPrincipal.GetFocusedRowCellValue("idpartida"), Me.gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If

    End Sub
    Public Sub eliminar()

        If Me.gvPrincipal.GetFocusedRowCellValue("idtransaccion") <> Nothing Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de eliminar el documento " & Me.gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta Then
                ' Deletion is keyed by idtransaccion. A False result leaves the grid unchanged and
                ' shows a denial alert.
                If BL.eliminar(Me.gvPrincipal.GetFocusedRowCellValue("idtransaccion")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If

    End Sub
    Public Sub exportar()

        ' Appends "_datos.xls" to a new temp file name, so each export gets its own path.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the system associates with it.
        Diagnostics.Process.Start(Archivo)

    End Sub
    Public Sub auditoria()
        If Me.gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA") <> Nothing Then
            Dim f As New Ver_Auditoria
            f.Id_Registro = Me.gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")
            f.ShowDialog()
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()

        ' The buttons stay disabled until actualizar_fin. This keeps btnActualizar and btnBuscar
        ' from starting a second RunWorkerAsync while the worker is busy, which BackgroundWorker
        ' rejects with an exception.
        Me.btnNuevo.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnAnular.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.btnAuditoria.Enabled = False
        Me.btnBuscar.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.lblProgreso.Visible = True
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it touches the UI only by reading the date editors. The filter
    ''' argument limits the query to rows with flag_percepcion 'S'.
    ''' </summary>
    Public Sub actualizar_inicio()

        Try
            TB = Documento_Transaccion_BL.Listar_Todos_Cabecera(Me.deFechaInicio.EditValue, Me.deFechaFin.EditValue, "c.flag_percepcion='S'")
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread from RunWorkerCompleted and re-enables every button whether or not the
    ''' load succeeded.
    ''' </summary>
    Public Sub actualizar_fin()

        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnEliminar.Enabled = True
        Me.btnAuditoria.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.lblProgreso.Visible = False
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On failure the grid keeps its previous data source. On success the new table replaces it
        ' and the columns are resized to fit.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub

#End Region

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
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' A double-click on the grid goes through editar, so it follows the same rules as the Editar
    ''' button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub


End Class
