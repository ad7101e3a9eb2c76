''' <summary>
''' Lists delivery places in a grid and lets the user create, edit or delete them through modal
''' dialogs, each change going through the LugarEntrega_BL business layer. On load, valida_usuario
''' runs first to hide the create, edit and delete buttons the user has no access to, then
''' actualizar fills the grid. After a successful create, update or delete, actualizar reloads the
''' whole table. Failures are caught in each handler and shown as an alert with the exception
''' message instead of propagating.
''' </summary>
Public Class LugarEntrega
    Dim Tbx As New DataTable
    ''' <summary>
    ''' Holds the record most recently loaded by editar; it is replaced on every edit and only its
    ''' Ciudad is changed before saving, so its other fields go back as loaded.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.LugarEntrega_BE
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Sub nuevo()

    End Sub

    Sub actualizar()
        Try
            ' The table is replaced by a fresh query result rather than merged, so the grid always
            ' shows the current stored rows; if the query throws, the grid keeps its previous
            ' data.
            Tbx = TelviZo.BusinessLogic.LugarEntrega_BL.traerLugaresEntrega
            GridControl1.DataSource = Tbx
            ' Column widths are fitted after binding, so they match the newly loaded contents.
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub editar()
        Try
            ' The focused cell value is an Object compared late-bound with 0; an id of 0 is
            ' treated as no selection and falls to the Denegado alert.
            If GridView1.GetFocusedRowCellValue("idLugarEntrega") <> 0 Then
                BE = TelviZo.BusinessLogic.LugarEntrega_BL.traerLugarEntregaID(GridView1.GetFocusedRowCellValue("idLugarEntrega"))
                Dim frm As LugarEntregaEdit = New LugarEntregaEdit
                frm.Ciudad = BE.Ciudad
                frm.ShowDialog()
                ' The edit dialog reports acceptance by setting Tag to 1; any other Tag, such as
                ' closing it, discards the change without saving.
                If frm.Tag = 1 Then
                    BE.Ciudad = frm.Ciudad
                    ' The grid is refreshed only when actualiza returns True; a False result
                    ' leaves the grid unchanged and shows no message.
                    If TelviZo.BusinessLogic.LugarEntrega_BL.actualiza(BE) Then
                        AlertControl1.Show(Me, "Éxito", "Se actualizo el Lugar de Entrega.", "", My.Resources.accept)
                        actualizar()
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' An exception from the confirmation dialog or from eliminar is turned into an alert here.
    ''' </summary>
    Sub eliminar()
        Try
            If GridView1.GetFocusedRowCellValue("idLugarEntrega") <> 0 Then
                Dim M As New Mensaje_Confirmacion
                M.Titulo = "Lugar de entrega"
                M.Mensaje = "¿Esta seguro de eliminar el registro seleccionado?"
                M.ShowDialog()
                If M.Respuesta Then
                    ' The id is read again from the grid after the confirmation dialog closes, so
                    ' the row focused at that moment is the one deleted.
                    If TelviZo.BusinessLogic.LugarEntrega_BL.eliminar(GridView1.GetFocusedRowCellValue("idLugarEntrega")) Then
                        AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                        actualizar()
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Try
            Dim frm As LugarEntregaEdit = New LugarEntregaEdit
            frm.ShowDialog()
            ' As in editar, only a Tag of 1 from the dialog leads to an insert; a new entity is
            ' built so the record held in BE is not reused.
            If frm.Tag = 1 Then
                Dim Det As New TelviZo.BusinessEntities.LugarEntrega_BE
                Det.Ciudad = frm.Ciudad
                If TelviZo.BusinessLogic.LugarEntrega_BL.nuevo(Det) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardo el los datos.", "", My.Resources.accept)
                    actualizar()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Sub valida_usuario()
        Try
            ' Each button is shown only when EsAccesible grants the matching Create, Update or
            ' Delete right for this program; if the check throws, the buttons keep their previous
            ' visibility.
            btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.lugarEntrega _
                                            , TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Create), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.lugarEntrega _
                                            , TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Update), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.lugarEntrega _
                                            , TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Delete), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub LugarEntrega_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Permissions are applied before the first load so the hidden buttons are settled by the
        ' time rows appear.
        valida_usuario()
        actualizar()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' Double-clicking opens the editor only when the Editar button is visible, so a user
        ' without update rights cannot reach editar this way.
        If btnEditar.Visibility <> DevExpress.XtraBars.BarItemVisibility.Always Then Return
        editar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
End Class
