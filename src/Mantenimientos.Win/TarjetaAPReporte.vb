' Loads a store-payment report for a date range, filtered by payment method and branch, shows it
' in a grid, and exports the grid to Excel. On load the two filter lookups are filled. Actualizar
' checks that at least one filter is set and starts the background worker unless it is already
' busy. On the worker thread Actualizar_inicio builds extra conditions from the filters and
' fetches the table into TB, keeping any exception text in msg_error. On completion Actualizar_fin
' either shows that error and clears it, or binds TB to the grid.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports SPM

Public Class TarjetaAPReporte

#Region "Atributos"
    ''' <summary>
    ''' Result of the last query, written on the worker thread and read only after the worker
    ''' completes.
    ''' </summary>
    Private TB As New DataTable
    Private TBSucursal As New DataTable
    Private TBFormaPago As New DataTable
    ''' <summary>
    ''' Non-empty means the last query failed; Actualizar_fin shows it and then resets it to an
    ''' empty string.
    ''' </summary>
    Private msg_error As String
    Dim BL As New RPTComercial_BL
#End Region

#Region "Procedimientos Generales"
    Sub Inicio()
        Me.cbPago.Properties.DataSource = TelviZo.BusinessLogic.FormaPagoBL.listarTodosPOS()
        Me.cbSucursal.Properties.DataSource = Sucursal_BL.Lista_CB(False)
    End Sub
    Public Sub Exportar()
        Dim _Archivo As String
        ' The suffix is appended to the generated temp path to get a distinct name ending in
        ' .xlsx, e.g. "...tmp5.tmp_PagoTienda.xlsx".
        _Archivo = My.Computer.FileSystem.GetTempFileName() + "_PagoTienda.xlsx"
        'Exportar Grilla
        Me.gvPrincipal.ExportToXlsx(_Archivo)

        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xlsx files.
        System.Diagnostics.Process.Start(_Archivo)
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Actualizar()
        ' The alert appears only when both filters are Nothing; one selected filter is enough to
        ' search.
        If IsNothing(Me.cbPago.EditValue) And IsNothing(Me.cbSucursal.EditValue) Then
            Me.AlertControl1.Show(Me, "Error", "Debe seleccionar un parametro de busqueda", msg_error, My.Resources.problema)
            Exit Sub
        End If
        ' A click during a running query is ignored, since RunWorkerAsync throws while the worker
        ' is busy.
        If Me.hiloDatos.IsBusy Then
            Exit Sub
        End If
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.hiloDatos.RunWorkerAsync()
    End Sub
    Sub Actualizar_inicio()
        Try
            Dim where As String = ""
            ' The value is placed inside IN (...) as is, so a list such as "1,3" becomes " AND
            ' T2.codigo_forma_pagoventa in ( 1,3)".
            If (Me.cbPago.EditValue <> "") Then
                where = where + " AND T2.codigo_forma_pagoventa in ( " & Me.cbPago.EditValue & ")"
            End If
            If (Me.cbSucursal.EditValue <> "") Then
                where = where + " AND T1.IDSUCURSAL in (" & Me.cbSucursal.EditValue & ")"
            End If
            ' Any exception from the date conversions or the query is caught below and kept in
            ' msg_error instead of ending the worker.
            TB = BL.RptPagoTienda(where, CDate(Me.deFechaInicio.EditValue), CDate(Me.deFechaFin.EditValue))
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    Sub Actualizar_fin()
        ' Hidden first so the progress item disappears on both the error and the success path.
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        ' Binding replaces the grid contents; BestFitColumns then sizes the columns to the new
        ' rows.
        Me.gcPrincipal.DataSource = TB
        Me.gvPrincipal.BestFitColumns()
    End Sub
#End Region

#Region "Temporizador"

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        ' Runs off the UI thread, so Actualizar_inicio only reads editor values and stores results
        ' in fields.
        Actualizar_inicio()
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        Actualizar()
    End Sub

#End Region

    Private Sub TarjetasAPReporte_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
End Class
