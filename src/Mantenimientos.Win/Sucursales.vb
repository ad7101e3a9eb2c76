' Lists branches in a DevExpress grid and offers toolbar actions to create, edit, cancel, delete,
' export and audit them. Loading runs on the hiloDatos background worker: actualizar locks the
' toolbar and starts it, actualizar_inicio fetches the table off the UI thread, and actualizar_fin
' binds it or reports the error on the UI thread. TB and msg_error carry the result between those
' two steps. Row actions read the focused grid row by column name, and editor dialogs trigger a
' reload when they close with Tag "1".
Imports System.Data.SqlClient
Imports System.Data
Imports TelviZo.BusinessLogic
Public Class Sucursales
    ''' <summary>
    ''' Written by actualizar_inicio on the worker thread and read by actualizar_fin after the
    ''' worker completes, so the two never touch it at the same time.
    ''' </summary>
    Dim TB As New DataTable
    Dim msg_error As String
    Dim BL As New Sucursal_BL
    Public Sub inicio()
        actualizar()
    End Sub
    Property idModulo As Integer
#Region "   Logica del formulario"
    Public Sub nuevo()
        Dim _win As New SucursalesEdit
        _win.ShowDialog()
        ' Only a Tag of "1" after the dialog closes causes a reload; any other value leaves the
        ' grid untouched.
        If _win.Tag = "1" Then
            actualizar()
        End If
        _win.Dispose()
    End Sub
    Public Sub editar()
        ' The grid's double-click also goes through here, so hiding the edit button disables
        ' editing by double-click too.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            Dim _win As SucursalesEdit
            ' With no focused row the cell value is Nothing, so no dialog opens.
            If gvPrincipal.GetFocusedRowCellValue("idsucursal") <> Nothing Then
                _win = New SucursalesEdit
                _win.idModulo = idModulo
                _win.Id = gvPrincipal.GetFocusedRowCellValue("idsucursal")
                _win.ShowDialog()

                If _win.Tag = "1" Then
                    actualizar()
                End If
                _win.Dispose()
            End If
        End If
    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is already "02" get no prompt and no call to the business
        ' layer.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "02" Then
            Dim MSJ As New Mensaje_Confirmacion
            MSJ.Titulo = "Pregunta"
            MSJ.Mensaje = "¿Esta seguro de anular la Sucursal " & gvPrincipal.GetFocusedRowCellValue("sucursal") & "?"
            MSJ.ShowDialog()
            If MSJ.Respuesta Then
                ' The business layer receives both the branch id and the row's audit id. The grid
                ' reloads only when the call returns True.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idsucursal"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.Resources.problema)
                End If
            End If


        End If

    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("idsucursal") <> Nothing Then
            Dim MSJ As New Mensaje_Confirmacion
            MSJ.Titulo = "Pregunta"
            MSJ.Mensaje = "¿Esta seguro de eliminar la sucursal " & gvPrincipal.GetFocusedRowCellValue("sucursal") & "?"
            MSJ.ShowDialog()
            If MSJ.Respuesta Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idsucursal")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending "_datos.xls"
        ' gives a new name, so for example tmp5.tmp becomes tmp5.tmp_datos.xls, and Process.Start
        ' then opens that file with the program associated with .xls.
        Dim NombreArchivo = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        System.Diagnostics.Process.Start(NombreArchivo)
    End Sub
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idsucursal") <> Nothing Then
            Dim _win As New Ver_Auditoria
            _win.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            _win.ShowDialog()
            _win.Dispose()
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' RunWorkerAsync throws if the worker is already busy. Disabling refresh and search until
        ' actualizar_fin re-enables them keeps those buttons from starting it a second time.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()
        ' This runs on the worker thread, so it must not touch controls. A failure is kept as text
        ' in msg_error instead of propagating, and TB keeps its previous table.
        Try
            TB = BL.traerTodos_Operador
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' A non-empty msg_error means the load failed. In that case the grid keeps its old data,
        ' and the message is cleared so the next refresh starts clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

#End Region

#Region "    Barra de herramientas"

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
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

#End Region

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so only the data fetch happens here.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised back on the UI thread, because the worker was started from that
    ''' thread. This is what lets actualizar_fin safely re-enable buttons and bind the grid.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' The first load of the grid starts when the form loads.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

   
    ''' <summary>
    ''' Although the method is named for Click, it handles DoubleClick on the grid and opens the
    ''' focused row in the editor.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

End Class
