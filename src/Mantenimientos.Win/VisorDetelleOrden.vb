' Loads order detail rows on a background worker and lets the user tick the ones to return through
' an added boolean "ok" column. Loading the form starts the worker. The worker fills TB, and on
' completion the form either shows an error alert or binds TB to the grid. Accepting stores the
' ticked rows in Filas, sets Tag to 1 and closes.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Public Class VisorDetelleOrden

    Dim TB As New DataTable
    Dim msg_error As String
    Private _filas As DataRow()

    Public Property Filas As DataRow()
        Get
            Return _filas
        End Get
        Set(ByVal value As DataRow())
            _filas = value
        End Set
    End Property
    Private Sub btnAceptar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' If the load is still running, or failed before the "ok" column was added, accepting does
        ' nothing.
        If BackgroundWorker1.IsBusy OrElse Not TB.Columns.Contains("ok") Then
            Exit Sub
        End If
        ' The concatenation builds the filter "ok=True".
        Filas = TB.Select("ok=" & True & "")
        ' Tag set to 1 tells the caller the form was accepted, not just closed.
        Me.Tag = 1
        Me.Close()
    End Sub
    Public Sub inicio()
        actualizar()
    End Sub
    Public Sub actualizar()
        If BackgroundWorker1.IsBusy = True Then
            Exit Sub
        End If
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub hilo_inicio()
        Try
            TB = Compra_Orden_BL.ListarDetalles("isnull(g.codigo_documento,'013')='023' and g.codigo_estado in ('25','31')")
            TB.Columns.Add("ok", GetType(System.Boolean))
            TB.AcceptChanges()
            ' Every row starts unticked, so only rows the user checks pass the filter on accept.
            For Each dr As DataRow In TB.Rows
                dr("ok") = False
            Next
            TB.AcceptChanges()
        Catch ex As Exception
            ' The message is kept for hilo_fin, which runs after the worker finishes.
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub hilo_fin()
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            Exit Sub
        End If
        ' Binding is done on completion rather than inside DoWork.
        gcProductos.DataSource = TB
        gvProductos.BestFitColumns()

    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub
    Private Sub VisorDetelleOrden_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
