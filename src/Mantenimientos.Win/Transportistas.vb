' Lists carriers in a grid and lets the user add, edit or delete one. On load it hides toolbar
' buttons the user has no rights to, fills the identity-type combo and starts a refresh. A refresh
' runs hiloInicio on BackgroundWorker1, off the UI thread, which leaves its result in TBx or an
' error text in mensaje_error; hiloFin reads those fields back on the UI thread when the worker
' completes. Closing the edit dialog and a successful deletion both end with another refresh.
Imports Utilitarios
Imports Reportes.Win
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraBars

Public Class Transportistas
    ''' <summary>
    ''' Error text from the last fetch: empty means success. It is set on the worker thread and read
    ''' on completion.
    ''' </summary>
    Dim mensaje_error As String
    Dim TBx As DataTable
    
    Private Sub Transportistas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Sub inicio()
        validaUsuario()
        cboTipoDoc.DataSource = Tipo_Identidad_BL.Lista_CB
        actualizar()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim f As New TransportistaEdit
        f.ShowDialog()
        actualizar()
    End Sub
    Sub actualizar()
        ' RunWorkerAsync throws if the worker is still running, so a second request is refused
        ' with an alert instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Proceso denegado", "Espere a que termine la busqueda.", "", My.Resources.problema)
        Else
            ' The buttons stay disabled until hiloFin runs, so no edit or delete acts on a grid
            ' that is being reloaded.
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnEliminar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Sub hiloInicio()
        ' Cleared first so that an error from an earlier fetch does not stop this result from
        ' being bound.
        mensaje_error = ""
        Try
            TBx = Transportista_BL.traerTransportistas
        Catch ex As Exception
            ' Only the message is kept and the exception is not rethrown, so RunWorkerCompleted
            ' sees no error of its own.
            mensaje_error = ex.Message
        End Try
    End Sub
    Sub hiloFin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        If mensaje_error <> "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Espere a que termine la busqueda.", mensaje_error, My.Resources.problema)
        Else
            ' When the fetch fails, this line is skipped and the grid keeps its previous data.
            GridControl1.DataSource = TBx
            GridView1.BestFitColumns()
        End If
    End Sub
    Private Sub btnactualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnactualizar.ItemClick
        actualizar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hiloInicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hiloFin()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
    Sub eliminar()
        ' A focused code of 0 counts as no selection.
        If GridView1.GetFocusedRowCellValue("codigo_transportista") <> 0 Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Transportista"
            msg.Mensaje = "¿Esta seguro de eliminar al Transportista?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' The grid is refreshed only when the business layer reports success.
                If Transportista_BL.eliminar(GridView1.GetFocusedRowCellValue("codigo_transportista")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo al Transportista.", "", My.Resources.accept)
                    actualizar()
                End If
            End If
        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un registro.", "", My.Resources.accept)
        End If
    End Sub
    Sub editar()
        If GridView1.GetFocusedRowCellValue("codigo_transportista") <> 0 Then
            Dim f As New TransportistaEdit
            ' The focused row's code is handed to the dialog, which btnNuevo never does.
            f.Idtransportista = CInt(GridView1.GetFocusedRowCellValue("codigo_transportista"))
            f.ShowDialog()
            actualizar()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un registro.", "", My.Resources.accept)
        End If
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Sub validaUsuario()
        Try
            ' Each button is shown only when the user has the matching access type for this
            ' program. If a check throws, the buttons not yet set keep their designer visibility.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Transportistas, eTipoAcceso.Aceptar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Transportistas, eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Transportistas, eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
