' Loads records for a date range on a background worker, shows them in a grid and offers actions
' on the focused row plus a CSV export of the loaded table. actualizar turns the toolbar buttons
' off and starts hiloDatos. Its DoWork calls actualizar_inicio, which fills TB or stores the
' exception text in msg_error. Its completion calls actualizar_fin, which turns the buttons back
' on and either binds TB or shows the error. Creating, editing, voiding and deleting all reload
' through this same path when they succeed.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo



Public Class DMProfundidadGV

    ''' <summary>
    ''' Holds the last table that loaded successfully. A failed load leaves it unchanged, so the
    ''' grid and the export keep the previous data.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Written by the worker and read and cleared on completion. An empty value means the last load
    ''' succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.VentasBI_BL

    Sub New()
        InitializeComponent()
    End Sub

    Public Sub inicio()

        ' Default range runs from the first day of the current month to now, so on the 15th it
        ' covers the 1st through today.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
    End Sub
    Public Sub nuevo()
        Dim frm As New Liquidaciones
        frm.ShowDialog()
        ' The dialog sets Tag to "1" to ask for a reload; any other value leaves the grid as it
        ' is.
        If frm.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        ' Visibility is an enum, so Nothing here compares against its default (zero) member.
        If btnEditar.Visibility = Nothing Then
            If Not gvPrincipal.GetFocusedRowCellValue("idpartida") = Nothing Then
                Dim frm As New CriteriosExteriorEdit
                frm.Id = gvPrincipal.GetFocusedRowCellValue("idpartida")
                frm.ShowDialog()
                If frm.Tag = "1" Then actualizar()
            End If

        End If
    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "05" are skipped silently, with no confirmation and no call
        ' to BL.
        If Not gvPrincipal.GetFocusedRowCellValue("codigo_estado") = "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' The void call receives both the record id and its audit id. The grid reloads
                ' only when the call returns True.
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
        If Not gvPrincipal.GetFocusedRowCellValue("idpartida") = Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"

            msg.ShowDialog()
            If msg.Respuesta Then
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
        CreateTextDelimiterFile(TB)

    End Sub
    Private Function CreateTextDelimiterFile(ByVal dt As DataTable) As Boolean
        ' The timestamp goes down to the second, so two exports within the same second target the
        ' same name, and the next line deletes the earlier file.
        Dim strArchivo As String = "C:\\Torberio-Data\\Profundidad_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".csv"
        Dim strDelimiter As String = ","
        Dim HasColumnName As Boolean = True : Dim FirstColumnNameHasNoDelimiter As Boolean = True
        Dim objStreamWriter As StreamWriter
        If strArchivo = String.Empty Or dt Is Nothing Then
            Throw New ArgumentException("Argumentos no válidos.")
        End If
        If System.IO.File.Exists(strArchivo) Then System.IO.File.Delete(strArchivo)
        Try
            Dim intIdx As Integer = 0
            Dim strLine As String = String.Empty
            ' Encoding.Default is the system ANSI code page, not UTF-8.
            objStreamWriter = New StreamWriter(strArchivo, False, System.Text.Encoding.Default)
            '*
            '* Escribimos los nombres de las columnas (SI ASI SE DESEA)
            '*
            If HasColumnName Then
                For Each objColumn As DataColumn In dt.Columns
                    If FirstColumnNameHasNoDelimiter Then
                        ' Every header name is wrapped in quotes. For columns A and B the line
                        ' becomes "A","B", after the trailing comma is cut off by the Remove call.
                        strLine = strLine & "" & """" & objColumn.ColumnName & """" & strDelimiter
                    Else
                        strLine = strLine & objColumn.ColumnName & strDelimiter
                    End If
                Next
                ' Remove drops the final delimiter that the loop appended after the last name.
                objStreamWriter.WriteLine(strLine.Remove(strLine.Length - 1, 1))
                strLine = String.Empty
            End If
            '*
            '* Escribimos el detalle de toda la tabla datos.
            '*
            For Each objDataRow As DataRow In dt.Rows
                For Each objColumn As DataColumn In dt.Columns
                    'Si la columna es de texto le ponemos siempre texto y delimitado.
                    'OJO: Si eltipo de dato de la columna es numerico y deseamos dejar los 0 delante lo debemos tratar 
                    'como String ya que si no eliminara automaticamente estos
                    If objColumn.DataType Is [Type].GetType("System.String") And FirstColumnNameHasNoDelimiter Then
                        ' String columns are quoted and any inner quote is doubled, so He said
                        ' "hi" is written as "He said ""hi""". Other types are written raw via
                        ' ToString.
                        strLine = strLine & """" & objDataRow(intIdx).ToString().Replace("""", """""") & """" & strDelimiter
                    Else
                        strLine = strLine & objDataRow(intIdx).ToString() & strDelimiter
                    End If
                    ' intIdx tracks the column position inside the row and is reset to 0 after
                    ' each row.
                    intIdx = intIdx + 1
                Next
                objStreamWriter.WriteLine(strLine.Remove(strLine.Length - 1, 1))
                strLine = String.Empty
                intIdx = 0
            Next
            '*
            '* Cerramos objeto de escritura
            '*
            objStreamWriter.Close()
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo csv se ha creado con éxito, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the new file with whatever application the system associates with .csv.
            Process.Start(strArchivo)
            Return True
        Catch ex As Exception
            ' Any failure while writing or launching the file shows an alert and returns False.
            AlertControl1.Show(Me, "Error", ex.Message, "", My.Resources.problema)
            Return False
        Finally
            ' The writer is closed here as well, so it is released even when writing or launching
            ' fails.
            If objStreamWriter IsNot Nothing Then objStreamWriter.Close()
            objStreamWriter = Nothing
        End Try
    End Function

    Private Sub ReleaseObject(ByVal o As Object)
        Try
            ' Decrements the COM reference count until it reaches zero. Errors such as a non-COM
            ' argument are swallowed.
            While (System.Runtime.InteropServices.Marshal.ReleaseComObject(o) > 0)
            End While
        Catch
        Finally
            o = Nothing
        End Try
    End Sub
    Public Sub auditoria()
        ' The focused row must carry an audit id; otherwise only a warning alert is shown.
        If Not gvPrincipal.GetFocusedRowCellValue("idauditoria") = Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()

    End Sub
    Public Sub actualizar()
        ' A load that is still running is never restarted, so a second click has no effect until
        ' completion.
        If Me.hiloDatos.IsBusy Then Exit Sub
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        Me.hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub bloqueaBotones(ByVal sw As Boolean) 'sw=false deja inactivo, sw=true deja activo
        ' Only large bar buttons with an empty Tag are toggled. Buttons given a Tag keep their
        ' state while loading.
        For Each ctrl In BarManager1.Items
            If TypeOf (ctrl) Is DevExpress.XtraBars.BarLargeButtonItem Then
                If ctrl.tag = "" Then ctrl.enabled = sw
            End If
        Next
    End Sub
    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread. Any exception is captured rather than thrown, so
            ' completion can report it on the UI thread.
            TB = TelviZo.BusinessLogic.VentasBI_BL.DMProfundidad(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        ' Clearing msg_error after showing it lets the next successful load bind the grid again.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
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
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    ''' <summary>
    ''' RunWorkerCompleted is raised on the UI thread when the worker was started from it, which
    ''' allows actualizar_fin to touch controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

    Private Sub DMProfundidadGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs)
        editar()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
End Class
