' Windows form for maintaining characteristics and the items that belong to the characteristic
' chosen in a combo box, with add, edit, delete and Excel export on a toolbar. On load it fills
' both grids through one Caracteristicas_BL instance; the first tab page works on items and the
' second on characteristics. The add and edit dialogs report a save by setting their Tag to 1, and
' only then is the affected grid reloaded. Deletes ask for confirmation and first run an in-use
' lookup, refusing when it returns a non-empty code.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns

Public Class Caracteristicas


    ''' <summary>
    ''' Items of the currently selected characteristic; replaced with a new table on every reload.
    ''' </summary>
    Private TBItems As New DataTable
    ''' <summary>
    ''' All characteristics, shown on the second tab page and replaced on every reload.
    ''' </summary>
    Private TBCaracteristicas As New DataTable

    Private BLCaracterisicas As New Caracteristicas_BL

    Sub inicio()

        detalleCaracteristicas()
        caracteristicas()


    End Sub

    Private Sub cboCaracteristica_Actualizado(ByVal Valor As String) Handles cboCaracteristica.Actualizado

        ' Tests the first row of the combo's table rather than the Valor argument, and reloads
        ' only when that row's idcaracteristica is non-zero; Val turns a non-numeric value into 0.
        If Val(cboCaracteristica.Tabla.Rows(0)("idcaracteristica")) <> 0 Then
            detalleCaracteristicas()
        End If

    End Sub

    Sub detalleCaracteristicas()

        ' Val before CInt means an empty or non-numeric code is queried as id 0 instead of raising
        ' a conversion error.
        TBItems = BLCaracterisicas.traerItemsPorCaracteristica(CInt(Val(cboCaracteristica.Codigo)))

        gcItems.DataSource = TBItems
        gvItems.BestFitColumns()

    End Sub

    Sub caracteristicas()

        TBCaracteristicas = BLCaracterisicas.traerCaracteristicas()

        GridControl2.DataSource = TBCaracteristicas
        GridView2.BestFitColumns()

    End Sub

    Private Sub btnAgregar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick

        ' Only these two pages react; with any other page selected the button does nothing.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then

            agregarItems()

        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

            agregarCaracteristicas()

        End If

    End Sub

    Sub agregarItems()

        ' Adding items requires a selected characteristic, which also keeps the CInt below from
        ' seeing an empty code.
        If Val(cboCaracteristica.Codigo) <> 0 Then
            Dim frm As New CaracteristicasItemEdit
            frm.DescripcionCaracteristica = cboCaracteristica.Descripcion
            frm.Idcaracteristica = CInt(cboCaracteristica.Codigo)
            frm.ShowDialog()
            ' A Tag of 1 is the dialog's signal that it saved; any other value skips the reload.
            If frm.Tag = 1 Then
                detalleCaracteristicas()
            End If
        End If

    End Sub

    Sub agregarCaracteristicas()

        Dim frm As New CaracteristicasEdit
        frm.ShowDialog()
        If frm.Tag = 1 Then
            caracteristicas()
        End If

    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

        eliminar()

    End Sub

    Sub eliminar()

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If Val(gvItems.GetFocusedRowCellValue("iditem")) <> 0 Then
                Dim frm As New Mensaje_Confirmacion
                frm.Titulo = "Item"
                frm.Mensaje = "¿Esta seguro de elimiar el Item : " & gvItems.GetFocusedRowCellValue("item") & "?"
                frm.ShowDialog()
                If frm.Respuesta Then


                    ' The in-use check runs only after the user confirms; a non-empty code names a
                    ' product that uses the item, and the delete is abandoned with that code in
                    ' the alert.
                    Dim codigo As String = BLCaracterisicas.buscarItemEnProductos(CInt(gvItems.GetFocusedRowCellValue("iditem")))

                    If codigo <> "" Then
                        AlertControl1.Show(Me, "Denegado", "Se encontro el Item en uso por el código : " & codigo & ".", "", My.Resources.Resources.problema)
                        Exit Sub
                    End If

                    ' The grid is refreshed only when the delete returns True; a False result
                    ' shows no message.
                    Dim resp As Boolean = BLCaracterisicas.eliminarItem(CInt(gvItems.GetFocusedRowCellValue("iditem")))

                    If resp Then
                        AlertControl1.Show(Me, "Éxito", "Se elimino Item.", "", My.Resources.Resources.accept)
                        detalleCaracteristicas()
                    End If

                End If
            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If Val(GridView2.GetFocusedRowCellValue("idcaracteristica")) <> 0 Then
                Dim frm As New Mensaje_Confirmacion
                frm.Titulo = "Caracteristica"
                frm.Mensaje = "¿Esta seguro de elimiar la Caracteristica : " & GridView2.GetFocusedRowCellValue("caracteristica") & "?"
                frm.ShowDialog()
                If frm.Respuesta Then

                    ' Same guard for characteristics: a non-empty code is an item that still
                    ' references this characteristic.
                    Dim codigo As String = BLCaracterisicas.buscarCaracteristicaEnItems(CInt(GridView2.GetFocusedRowCellValue("idcaracteristica")))

                    If codigo <> "" Then
                        AlertControl1.Show(Me, "Denegado", "Se encontro la caracteristica en el Item : " & codigo & ".", "", My.Resources.Resources.problema)
                        Exit Sub
                    End If

                    Dim resp As Boolean = BLCaracterisicas.eliminarCaracteristica(CInt(GridView2.GetFocusedRowCellValue("idcaracteristica")))

                    If resp Then
                        AlertControl1.Show(Me, "Éxito", "Se elimino Caracteristica.", "", My.Resources.Resources.accept)
                        caracteristicas()
                    End If

                End If
            End If
        End If



    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick

        Me.Close()

    End Sub

    ''' <summary>
    ''' Loading runs inicio, which fills the item grid for the combo's current code and then the
    ''' characteristics grid.
    ''' </summary>
    Private Sub Caracteristicas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        inicio()

    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick

        Exportar()

    End Sub

    Sub Exportar()

        ' GetTempFileName creates a temporary file, and the suffix yields a second path next to
        ' it, for example name.tmp becomes name.tmp_Caracteristicas.xls.
        Dim temp As String = My.Computer.FileSystem.GetTempFileName() & "_Caracteristicas.xls"
        ' Exports the item grid whichever tab page is selected.
        Me.gcItems.ExportToXls(temp)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        ' Opens the exported file with whatever application the system associates with .xls.
        System.Diagnostics.Process.Start(temp)

    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick

        ' Editing needs a characteristic; the item id comes from the focused row of the item grid.
        If Val(cboCaracteristica.Codigo) = 0 Then Exit Sub
        Dim frm As New CaracteristicasItemEdit
        frm.Idcaracteristica = CInt(cboCaracteristica.Codigo)
        frm.Iditem = CInt(gvItems.GetFocusedRowCellValue("iditem"))
        frm.DescripcionCaracteristica = cboCaracteristica.Descripcion
        frm.ShowDialog()
        If frm.Tag = 1 Then
            detalleCaracteristicas()
        End If

    End Sub
End Class
