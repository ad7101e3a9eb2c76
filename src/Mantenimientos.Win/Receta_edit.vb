' Edits the recipe of one development order: a list of product lines with quantity, unit cost and
' total cost. On load, Inicio fills the lookup combos, reads the order header and binds its recipe
' rows, held in the TBreceta DataTable, to the grid. Lines come from a product picker or a chosen
' template, can be edited in the grid (which recomputes costo_total) or deleted, and each change
' is committed with AcceptChanges. Grabar copies the rows into the order entity, saves it,
' refreshes the parent form and closes, so idod and padre must be set before the form is shown.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraSplashScreen
Imports System.Configuration
Imports DevExpress.XtraGrid.Views.Grid
Imports SPM

Public Class Receta_edit
    ''' <summary>
    ''' Header loaded in Inicio; Grabar_receta later overwrites its idod, idauditoria and detalles
    ''' before it is sent to be saved.
    ''' </summary>
    Dim BEorden As New OrdenDesarrollo_BE
    ''' <summary>
    ''' Copied from the loaded order and written back unchanged on save.
    ''' </summary>
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Grid data source. Inicio and Obtener_Detalle_Plantilla replace it with a new table, so they
    ''' also rebind gcReceta.
    ''' </summary>
    Dim TBreceta As New DataTable


    Public Property idod As Integer


    Public Property padre As OrdenDesarrollo

    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()

    End Sub
    Dim editar As Boolean
    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvReceta.CellValueChanged

        ' Rows without a product code are skipped, since Actualizar matches rows by that code.
        If gvReceta.GetFocusedRowCellValue("codigo_producto") <> "" Then
            ' Only these two columns feed costo_total, so edits to other columns need no
            ' recompute.
            If e.Column.FieldName = "cantidad" Or e.Column.FieldName = "costo_unitario" Then
                Actualizar(gvReceta.GetFocusedRowCellValue("codigo_producto"))
            End If
        End If
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Dim frm As New Mensaje_Confirmacion

        frm.Mensaje = "¿Seguro que desea salir sin guardar los cambios?"
        frm.Titulo = "Receta"
        frm.ShowDialog()

        ' The form closes only when the dialog's Tag is 1 and its Respuesta is True.
        If frm.Tag = 1 Then
            If frm.Respuesta = True Then

                Me.Close()

            End If
        End If
    End Sub


    ''' <summary>
    ''' Unlike btnSalir, this closes without asking for confirmation.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()


    End Sub


    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()

    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick

        Exportar()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Producto()

    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvReceta.FocusedRowChanged

        Me.editar = False
        gvReceta.BestFitColumns()

    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar = True
        gvReceta.ShowEditor()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Public Sub Valida_Usuario()


        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Removes every row whose code matches the focused row's code. The later AcceptChanges takes
    ''' deleted rows out of the table, so Grabar_receta can read every entry in Rows without
    ''' reaching a deleted row.
    ''' </summary>
    Sub Eliminar()
        If gvReceta.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Eliminar"
            frm.Mensaje = "Eliminar el Producto : " & gvReceta.GetFocusedRowCellValue("descripcion")
            frm.ShowDialog()
            If frm.Tag = "1" Then
                If frm.Respuesta = True Then
                    Dim nombres As String
                    nombres = gvReceta.GetFocusedRowCellValue("descripcion")
                    For Each r As DataRow In TBreceta.Select("codigo_producto='" & gvReceta.GetFocusedRowCellValue("codigo_producto") & "'")

                        r.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & nombres, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' Runs on every path, including when nothing was selected or the user declined.
        TBreceta.AcceptChanges()
        gvReceta.RefreshData()
        gvReceta.BestFitColumns()
    End Sub


    Sub Exportar()
        ' A new name is formed by appending "_Receta.xls" to a temp file name. Process.Start then
        ' opens it with the program associated with .xls files.
        Dim nomarchivo As String = My.Computer.FileSystem.GetTempFileName & "_Receta.xls"
        gvReceta.ExportToXls(nomarchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(nomarchivo)

    End Sub
    Sub Inicio()
        Try

            ' The combo sources are loaded before their EditValue is set below, so the header
            ' values can be looked up.
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)

            cbTaller.Properties.DataSource = Taller_BL.Lista_CB
            cbAuditor.Properties.DataSource = Auditores_BL.Lista_CB
            cbColeccion.Properties.DataSource = Colecciones_BL.Lista_CB

            Valida_Usuario()

            Text = "Receta (# " & idod & ")"

            BEorden = OrdenDesarrollo_BL.Obtener(idod)


            txtOD.EditValue = idod
            txtCodigo.EditValue = BEorden.codigo
            txtDescripcion.EditValue = BEorden.descripcion
            deFechaCreacion.EditValue = BEorden.FECHA_CREACION
            cbColeccion.EditValue = BEorden.IDCOLECCION
            cbMarca.EditValue = BEorden.CODIGO_MARCA
            cbAuditor.EditValue = BEorden.IDAUDITOR
            cbTaller.EditValue = BEorden.IDPERSONA

            IdAuditoria = BEorden.idauditoria



            TBreceta = OrdenDesarrollo_BL.Listar_Todos_receta(idod)

            ' Depends on cbMarca already holding the order's brand, so it must run after the
            ' header is copied into the controls.
            cbPlantilla.Properties.DataSource = OrdenDesarrollo_BL.Listar_Plantillas_Produccion(ConfigurationManager.AppSettings("codigo_empresa"), cbMarca.EditValue)


            gcReceta.DataSource = TBreceta

            gvReceta.BestFitColumns()


            Text = Text


        Catch ex As Exception
            ' A failure here leaves the form partly filled. An alert is shown and the form stays
            ' open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' For each row picked in the product dialog, a product already in the recipe keeps its
    ''' existing row and quantity, and only products not yet listed get a new row.
    ''' </summary>
    Sub Producto()
        Dim frm As New ProductosInvetarios
        frm.NoValidaStock = False
        frm.Entrada_salida = ""
        frm.ShowDialog()
        If frm.Tag = "1" Then

            For Each r As DataRow In frm.Filas
                Dim ro As DataRow()

                ro = TBreceta.Select("codigo_producto='" & r("codigo_producto") & "'")

                If ro.Length > 0 Then
                    For Each oRow As DataRow In ro
                        'Cantidad 
                        oRow("cantidad") = oRow("cantidad")
                    Next
                Else

                    Dim nRow As DataRow
                    nRow = TBreceta.NewRow
                    ' The new id is the highest id in the list plus one, so with ids 1, 2 and 4
                    ' the next line gets idreceta 5.
                    Dim maxId As Object = TBreceta.Compute("MAX(idreceta)", "")
                    ' An empty table makes MAX return DBNull, so the first line gets idreceta 1.
                    nRow("idreceta") = If(IsDBNull(maxId), 1, CInt(maxId) + 1)
                    nRow("codigo_producto") = r("codigo_producto")
                    nRow("descripcion") = r("producto")
                    nRow("cantidad") = r("cantidad")
                    nRow("codigo_unimed") = r("codigo_unimed")
                    ' The unit cost comes from Kardex_BL.buscarCostoPorProducto, not from the
                    ' picker row.
                    nRow("costo_unitario") = Kardex_BL.buscarCostoPorProducto(r("codigo_producto"), 0)
                    nRow("idcategoria") = r("idcategoria")
                    nRow("categoria") = r("categoria")
                    nRow("unidad_medida") = r("unidad_medida")
                    ' The total is stored as text in the "n" format, so cantidad 3 and costo 2.5
                    ' give 7.50 with two decimals in the current culture. Actualizar stores the
                    ' plain product instead.
                    nRow("costo_total") = Format((nRow("cantidad") * nRow("costo_unitario")), "n")

                    TBreceta.Rows.Add(nRow)
                End If

            Next
            TBreceta.AcceptChanges()
            gvReceta.RefreshData()
            gvReceta.BestFitColumns()

        End If
    End Sub

    ''' <summary>
    ''' Recomputes costo_total for every row with the given code. UpdateCurrentRow first pushes the
    ''' open editor's value into the DataRow, otherwise the product would use the old value. For
    ''' example, cantidad 4 and costo_unitario 1.25 give 5.
    ''' </summary>
    Sub Actualizar(codigo_producto As String)

        gvReceta.UpdateCurrentRow()

        For Each r As DataRow In TBreceta.Select("codigo_producto='" & codigo_producto & "'")

            r("costo_total") = (r("cantidad") * r("costo_unitario"))

        Next
        TBreceta.AcceptChanges()

        gvReceta.BestFitColumns()

    End Sub


    ''' <summary>
    ''' Builds one DetalleBE per table row and attaches the list to BEorden. costo_total is not
    ''' sent. The unit cost passes through the "n3" format, so 1.23456 becomes 1.235.
    ''' </summary>
    Sub Grabar_receta()
        BEorden.idod = idod
        BEorden.idauditoria = IdAuditoria

        Dim lstdeatalle As New List(Of OrdenDesarrollo_BE.DetalleBE)
        Dim detalleBE As OrdenDesarrollo_BE.DetalleBE

        For Each dr As DataRow In TBreceta.Rows
            detalleBE = New OrdenDesarrollo_BE.DetalleBE

            detalleBE.codigo_producto = dr("codigo_producto")
            detalleBE.descripcion = dr("descripcion")

            detalleBE.cantidad = dr("cantidad")
            detalleBE.unimed = dr("codigo_unimed")

            detalleBE.costo_unitario = Format(dr("costo_unitario"), "n3")
            detalleBE.idcategoria = dr("idcategoria")

            lstdeatalle.Add(detalleBE)

        Next

        BEorden.detalles = lstdeatalle


    End Sub


    ''' <summary>
    ''' Commits any pending grid edit before checking the row count. An empty recipe exits here
    ''' without closing the form.
    ''' </summary>
    Sub Grabar()
        Try


            gvReceta.UpdateCurrentRow()
            If TBreceta.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese los productos generar la receta.", "", My.Resources.problema)
                Exit Sub
            End If

            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Receta"
            frm.Mensaje = "¿Desea Grabar la Receta?"
            frm.ShowDialog()

            If frm.Tag = "1" Then
                If frm.Respuesta = True Then
                    Grabar_receta()

                    ' A nonzero result from Actualiza_receta counts as success, and padre is
                    ' refreshed only then.
                    Dim ok As Integer = CInt(OrdenDesarrollo_BL.Actualiza_receta(BEorden))


                    If ok <> 0 Then

                        AlertControl1.Show(Me, "Exito", "Se actualizo la Receta", "Ok", My.Resources.ok)
                        padre.Actualizar()

                    Else
                        AlertControl1.Show(Me, "Denegado", "No se actualizo la receta", "error", My.Resources.problema)

                    End If
                End If
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


        ' Reached after confirming, declining, a failed save or an exception, so the form closes
        ' in all of these cases.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces the whole recipe with the selected template's lines, discarding current rows. Each
    ''' unit cost is then refetched the same way Producto does it, and the new table is rebound to
    ''' the grid.
    ''' </summary>
    Sub Obtener_Detalle_Plantilla()

        TBreceta = OrdenDesarrollo_BL.Listar_Detalle_Plantilla(cbPlantilla.EditValue)

        For Each r As DataRow In TBreceta.Rows
            r("costo_unitario") = Kardex_BL.buscarCostoPorProducto(r("codigo_producto"), 0)
        Next

        TBreceta.AcceptChanges()
        gcReceta.DataSource = TBreceta
        gvReceta.RefreshData()
        gvReceta.BestFitColumns()
    End Sub
    Private Sub btnImportarPlantilla_Click(sender As Object, e As EventArgs) Handles btnImportarPlantilla.Click
        Obtener_Detalle_Plantilla()

    End Sub
End Class
