' Lists separations for a date range and manages them through the Separaciones_BL object. hilo
' runs the query on a worker thread and waits for it. It then binds the shared TB table to the
' grid. The remaining handlers act on the grid's focused row: they open SeparacionesEdit, delete
' after confirmation and checks, or show the audit record. Each successful change reloads the list
' through hilo. On load, inicio sets the default dates, then button visibility, then runs the
' first query.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities


Public Class Separaciones
    Dim BL As New Separaciones_BL
    ''' <summary>
    ''' Holds the last loaded table. actualizar writes it on the worker thread, and hilo reads it on
    ''' the UI thread.
    ''' </summary>
    Dim TB As New DataTable

    Sub validar_usuario()
        'ACCECO A SEPARACIONES PARA EDITAR LAS DEL ADMINISTRADOR
        btnEditarMater.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.separaciones_inventarios, 37), 0, 1)
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim frm As New SeparacionesEdit
        frm.MdiParent = Me.MdiParent
        frm.Seguridad = True
        frm.Show()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar(True)
    End Sub
    ''' <summary>
    ''' The seguridad flag is passed straight to the edit form. If the focused row has no
    ''' idseparacion above zero, no form opens.
    ''' </summary>
    Sub editar(ByVal seguridad As Boolean)
        If GridView1.GetFocusedRowCellValue("idseparacion") > 0 Then
            Dim frm As New SeparacionesEdit
            frm.Seguridad = seguridad
            frm.Idseparacion = GridView1.GetFocusedRowCellValue("idseparacion")
            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        hilo()
    End Sub

    Sub hilo()
        Dim HiloUsuario As New System.Threading.Thread(AddressOf Me.actualizar)
        HiloUsuario.Start()
        ' Busy-waits on the UI thread until the query ends, so the form is unresponsive during the
        ' load. TB is also set before the grid is bound.
        While HiloUsuario.IsAlive
        End While
        ' Binds whichever table TB holds, so after a failed query the grid shows the previous rows
        ' again.
        GridControl1.DataSource = TB
        GridView1.BestFitColumns()
    End Sub

    Public Sub actualizar()
        Try
            ' If the query throws, TB keeps the previous table and an error alert is shown once the
            ' UI thread is free.
            TB = BL.traerSeparaciones(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            Me.BeginInvoke(New Action(Sub() AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)))
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        hilo()

    End Sub

    Private Sub Separaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub inicio()
        ' Defaults to the start of the current month through now. On the 15th, for example, the
        ' range covers the 1st to the 15th at the current time.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()

        validar_usuario()
        hilo()

    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Try
            If GridView1.GetFocusedRowCellValue("idseparacion") > 0 Then
                ' Only rows whose codigo_estado is "01" can be deleted.
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "01" Then
                    Dim frm As New Mensaje_Confirmacion
                    frm.Titulo = "Separaciones"
                    frm.Mensaje = "¿Esta seguro de eliminar la Separación N° " & GridView1.GetFocusedRowCellValue("idseparacion") & " ?"
                    frm.ShowDialog()
                    If frm.Respuesta Then
                        Dim ValidaDespacho As String = BL.buscaDespachosPorID(GridView1.GetFocusedRowCellValue("idseparacion"))
                        ' An empty result means no dispatch document references this separation.
                        ' Otherwise deletion stops and that document is named.
                        If ValidaDespacho <> "" Then
                            AlertControl1.Show(Me, "Denegado", "Debe eliminar el documento " & ValidaDespacho & " para continuar.", "", My.Resources.warning)
                            Exit Sub
                        End If

                        ' The list is reloaded only when the business layer reports success.
                        If BL.eliminar(GridView1.GetFocusedRowCellValue("idseparacion"), 0) Then
                            AlertControl1.Show(Me, "Éxito", "Se elimino el la separación N° " & GridView1.GetFocusedRowCellValue("idseparacion") & ".", "", My.Resources.accept)
                            hilo()
                        End If

                    End If

                Else 'no se puede eliminar una sepraración que tiene movimientos
                    AlertControl1.Show(Me, "Denegado", "No puede eliminar una Serapación con movimientos en el almacén.", "", My.Resources.problema)

                End If
            End If
        Catch ex As Exception
            ' Catches failures from the confirmation dialog, the dispatch lookup and the delete
            ' call alike.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        editar(True)
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Sub auditoria()
        If GridView1.GetFocusedRowCellValue("idseparacion") > 0 Then
            Dim frm As New Ver_Auditoria
            ' The guard checks idseparacion, but the audit form receives the row's idauditoria.
            ' The list reloads after the modal form closes.
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            hilo()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnEditarMater_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditarMater.ItemClick
        ' The only path that opens the edit form with seguridad False. This button is visible only
        ' to users who pass the check in validar_usuario.
        editar(False)
    End Sub
End Class
