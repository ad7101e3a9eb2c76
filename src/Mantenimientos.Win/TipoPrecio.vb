' Lists price types in a grid, loading them on a background worker, and lets the user add or edit
' one through a TipoPrecioEdit dialog. actualizar starts the worker only when it is idle, while
' hilo_inicio fetches the table on the worker thread and hilo_fin shows the result back on the
' form. After a successful insert or update, the list is reloaded through actualizar.
Imports TelviZo.BusinessLogic.TipoPrecio_BL
Imports TelviZo.BusinessEntities.TipoPrecio_BE
Public Class TipoPrecio
    ''' <summary>
    ''' One instance is reused for every save, and each path assigns only the fields it sets before
    ''' calling the business layer.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.TipoPrecio_BE
    ''' <summary>
    ''' Written by hilo_inicio on the worker thread and read by hilo_fin after the worker completes,
    ''' so the two never overlap.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' An empty string means the last load succeeded. Any other value is the exception text to
    ''' show.
    ''' </summary>
    Private Msje_Error As String

    Private Sub BarLargeButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim frm As New TipoPrecioEdit
        frm.ShowDialog()
        ' The dialog signals acceptance by setting its Tag to 1. Otherwise nothing is saved.
        If frm.Tag = 1 Then
            BE.Descripcion = frm.txtDescripcion.EditValue
            BE.Identificador = frm.txtIdentificador.EditValue
            BE.Impuesto = frm.chkImpuesto.EditValue
            Try
                ' The grid reloads only when nuevo returns True. A False result shows no message,
                ' and an exception is reported through the alert.
                If TelviZo.BusinessLogic.TipoPrecio_BL.nuevo(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se agrego un nuevi tipo de precio.", "", My.Resources.ok)
                    actualizar()
                End If
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try
        End If
    End Sub

    Sub actualizar()
        ' BackgroundWorker throws if RunWorkerAsync is called while it is busy, so a second load
        ' is refused with an alert instead.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' New, edit and refresh stay disabled for the whole load. hilo_fin re-enables them.
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub hilo_inicio()
        ' Cleared first so an error from an earlier load is not reported again.
        Msje_Error = ""
        Try
            ' TB is replaced only on success. On failure the previous table stays in place.
            TB = TelviZo.BusinessLogic.TipoPrecio_BL.traerPrecios()
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnActualizar.Enabled = True

        ' An error leaves the grid showing its old data rather than binding TB.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub TipoPrecio_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        actualizar()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Sub editar()
        ' Editing opens only for a row whose idprecio is above zero.
        If GridView1.GetFocusedRowCellValue("idprecio") > 0 Then
            Dim frm As New TipoPrecioEdit
            'cargar los valores del registro seleccionado
            frm.txtDescripcion.EditValue = GridView1.GetFocusedRowCellValue("descripcion")
            frm.txtIdentificador.EditValue = GridView1.GetFocusedRowCellValue("identificador")
            frm.chkImpuesto.EditValue = GridView1.GetFocusedRowCellValue("incluye_impuesto")
            frm.ShowDialog()
            If frm.Tag = 1 Then
                'carga de valores al BE
                BE.Idprecio = GridView1.GetFocusedRowCellValue("idprecio")
                BE.Descripcion = frm.txtDescripcion.EditValue
                BE.Identificador = frm.txtIdentificador.EditValue
                BE.Impuesto = frm.chkImpuesto.EditValue
                BE.Idauditoria = GridView1.GetFocusedRowCellValue("idauditoria")
                ' The success message and reload happen only when actualiza returns True.
                If actualiza(BE) = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualiza el tipo de precio : " & BE.Identificador, "", My.Resources.ok)
                    actualizar()
                End If
            End If
        End If
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As System.EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' A double-click takes the same path as the Edit button.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        editar()
    End Sub
End Class
