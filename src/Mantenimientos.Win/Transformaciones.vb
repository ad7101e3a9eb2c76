' Lists the transformations for a date range, which defaults to the current month up to today.
' Each one, or a new one, opens in its own edit window under the same MDI parent as the list.
Imports TelviZo.BusinessLogic

''' <summary>
''' The list of transformations (products that leave the warehouse to become others) issued between two dates. Nuevo and
''' Editar open TransformacionesEdit with this screen as Padre; it calls Actualizar after saving.
''' </summary>
Public Class Transformaciones

    Private ReadOnly BL As New Transformaciones_BL

    Private Sub Transformaciones_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The range starts on the first day of the current month; both editors' values go to
        ' traerTodos as they are.
        dteDesde.EditValue = New Date(Now.Year, Now.Month, 1)
        dteHasta.EditValue = Now.Date
        Actualizar()
    End Sub

    Public Sub Actualizar()
        Try
            GridControl1.DataSource = BL.traerTodos(dteDesde.EditValue, dteHasta.EditValue)
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Id 0 opens a new transformation. Show is not modal, so several edit windows can be open at
    ''' the same time.
    ''' </summary>
    Private Sub Abrir(ByVal Id As Integer)
        Dim F As New TransformacionesEdit
        F.Idtransformacion = Id
        F.Padre = Me
        F.MdiParent = Me.MdiParent
        F.Show()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Abrir(0)
    End Sub

    Private Sub Editar()
        ' Only a positive id opens a window; any other value shows the alert instead.
        If Val(GridView1.GetFocusedRowCellValue("idtransformacion")) > 0 Then
            Abrir(CInt(GridView1.GetFocusedRowCellValue("idtransformacion")))
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    ''' <summary>
    ''' Double-clicking and the Editar button share Editar, so both open the focused row.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
