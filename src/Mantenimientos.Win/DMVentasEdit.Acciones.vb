' Sets up and runs a sales-detail query form, with a date range and company lookups as filters.
' Buscar and Actualizar both go through actualizar, which shows the progress item, locks the
' filter controls and toolbar buttons, copies the dates into fields and starts the hiloDatos
' worker. On the worker thread, actualizar_inicio loads the detail table into TB_DetalleDM or
' stores the exception text in msg_error. On completion, back on the UI thread, actualizar_fin
' unlocks the controls and either reports the error or binds the table to the grid.
Imports Utilitarios
Imports TelviZo.BusinessLogic.BL_VentasBI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars

Partial Public Class DMVentasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Sub inicio()
        'Creamos las columnas manualmente (para calcular al final)
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        ' Building the date from its parts drops the time of day, unlike Now itself.
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)

        ' Columns are added once, when the form loads; a second call would try to add names that
        ' already exist, which DataTable rejects.
        dt.Columns.Add("Anio", GetType(Integer))
        dt.Columns.Add("Mes", GetType(Integer))

        dt.Columns.Add("idempresa", GetType(Integer))
        dt.Columns.Add("empresa", GetType(String))

        dt.Columns.Add("fecha_documento", GetType(DateTime))
        dt.Columns.Add("tipo_doc", GetType(String))
        dt.Columns.Add("NUMERO_SERIE", GetType(Integer))
        dt.Columns.Add("numero_documento", GetType(Integer))
        dt.Columns.Add("sucursal", GetType(String))
        dt.Columns.Add("persona", GetType(String))
        dt.Columns.Add("idpersona", GetType(String))
        dt.Columns.Add("tipo_compra", GetType(String))
        dt.Columns.Add("codigo_producto", GetType(String))
        dt.Columns.Add("producto", GetType(String))
        dt.Columns.Add("secuencia", GetType(Integer))
        dt.Columns.Add("idtransaccion", GetType(String))
        dt.Columns.Add("UND", GetType(String))
        dt.Columns.Add("categoria", GetType(String))
        dt.Columns.Add("marca", GetType(String))
        dt.Columns.Add("linea", GetType(String))
        dt.Columns.Add("temporada", GetType(String))
        dt.Columns.Add("canal", GetType(String))
        dt.Columns.Add("motivo", GetType(String))
        dt.Columns.Add("TIPO_COSTO", GetType(String))
        dt.Columns.Add("cantidad", GetType(Decimal))
        dt.Columns.Add("Vnta Neta", GetType(Decimal))
        dt.Columns.Add("VentaUnitaria", GetType(Decimal))
        dt.Columns.Add("costo_venta", GetType(Decimal))

        dt.Columns.Add("costo_venta2", GetType(Decimal))
        dt.Columns.Add("costo_unitario", GetType(Decimal)) 'Promedio
        dt.Columns.Add("Costo_Unitario_Cocinado", GetType(Decimal))
        dt.Columns.Add("costo2_x_Q", GetType(Decimal))

        dt.Columns.Add("id_color", GetType(String))

        Dim DatosEmpresa As DataTable

        ' One company table feeds both lookups, so they show the same rows.
        DatosEmpresa = DMVentas_Empresa(0)
        cboEmpresa.Properties.DataSource = DatosEmpresa
        cboEmpCosMin.Properties.DataSource = DatosEmpresa
    End Sub

    Sub nuevo()
    End Sub
    Sub editar()
    End Sub
    Sub anular()

    End Sub
    Sub eliminar()
    End Sub

    Sub exportar()
        ' GetTempFileName creates an empty temp file, and the suffix makes a different path in the
        ' same folder, so each export writes a new workbook.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_DMVentas.xlsx"
        gvPrincipal.ExportToXlsx(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the workbook with whatever program is associated with .xlsx.
        Process.Start(archivo)
    End Sub

    Sub auditoria()
        ' The audit view opens only when the focused row has an idauditoria value; otherwise the
        ' user is asked to select a row.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)

        ' While a load is running, a new request does not restart the worker.
        If hiloDatos.IsBusy Then

        Else
            ' The dates are read here on the UI thread and kept in fields, because
            ' actualizar_inicio runs on the worker thread and reads only those fields.
            fechaInicioCarga = deFechaInicio.EditValue
            fechaFinCarga = deFechaFin.EditValue
            hiloDatos.RunWorkerAsync()

        End If
    End Sub
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        Dim objeto As Object

        ' Only direct children of GroupControl1 are toggled; controls nested deeper keep their
        ' state.
        For Each objeto In Me.GroupControl1.Controls
            If TypeOf objeto Is DevExpress.XtraEditors.LookUpEdit Or _
            TypeOf objeto Is DevExpress.XtraEditors.SimpleButton Or _
            TypeOf objeto Is DevExpress.XtraEditors.DateEdit Or _
                TypeOf objeto Is DevExpress.XtraEditors.SpinEdit Or _
            TypeOf objeto Is DevExpress.XtraEditors.TextEdit Then

                objeto.enabled = sw
            End If

            If TypeOf objeto Is UC_Buscador_Nuevo Then

                objeto.enabled = sw
            End If

        Next

        For Each objeto In Me.BarManager1.Items
            If TypeOf objeto Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' A large bar button with a non-empty Tag is left alone, so tagging a button keeps
                ' it usable during loads.
                If objeto.tag = "" Then
                    objeto.enabled = sw
                End If
            End If

        Next


    End Sub

    ''' <summary>
    ''' Written by actualizar just before the worker starts and read only by the worker.
    ''' </summary>
    Private fechaInicioCarga As Object
    Private fechaFinCarga As Object

    Sub actualizar_inicio()
        Try
            ' Any exception is caught here on the worker thread and stored as text, so
            ' actualizar_fin can report it on the UI thread.
            TB_DetalleDM = DMDetalle(fechaInicioCarga, fechaFinCarga)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        ' Non-empty text means the last load failed, and the grid keeps its previous data source.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so the next successful load is not reported as an error.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB_DetalleDM
        End If

    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        ' The grid is emptied first so old results don't stay visible while the new query runs.
        gcPrincipal.DataSource = Nothing
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()

    End Sub

    ''' <summary>
    ''' Wired to the grid's DoubleClick event, despite the handler's name.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

End Class
