' Loads a chosen product into the edit form and manages its list of characteristics. Picking a
' product in cboProducto reads its header, technical sheet, season and colour data through
' Producto_BL into the editors, then calls generico. Characteristic rows are added to and removed
' from the in-memory TBCaracteristicas table bound to gcCaracteristicas. Choosing a characteristic
' narrows the item combo through its Filtro. Editing a colour cell calls generaHijos, and changing
' the model calls generico again.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ProductoEdit_talraDor
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        Try
            ' An empty code means no product is selected, and the editors are left as they are.
            If cboProducto.Codigo <> "" Then
                Dim Obj_BE As Producto_BE
                Obj_BE = Producto_BL.Obtener(cboProducto.Codigo)
                cbCategoria.EditValue = Obj_BE.Idcategoria
                cbLinea.EditValue = Obj_BE.Idlinea
                cbSubLinea.EditValue = Obj_BE.Idsublinea
                cboProveedor.Codigo = Obj_BE.Idpersona
                txtProducto.EditValue = Obj_BE.Producto
                txtGenerico.EditValue = Obj_BE.Codigo_Producto
                cbUnidadMedida.EditValue = Obj_BE.Codigo_UniMed


                cbMarca.EditValue = Obj_BE.Codigo_Marca
                cbTipoProducto.EditValue = Obj_BE.Tipo_Producto


                ' The new instance is replaced straight away by the object that
                ' traerFichaTecnicaTelas returns.
                Dim Obj_FTBE As New Producto_BE.FichaTecnicaBE
                Obj_FTBE = Producto_BL.traerFichaTecnicaTelas(cboProducto.Codigo)
                txtAncho.EditValue = Obj_FTBE.Ancho
                txtRendimiento.EditValue = Obj_FTBE.Rendimiento
                txtDensidad.EditValue = Obj_FTBE.Densidad
                rbTipoTela.EditValue = Obj_FTBE.Tubular_abierta

                Dim items As New DataTable
                items = Producto_BL.traerCaracteristiasPorProducto(cboProducto.Codigo)


                ' Each TEMPORADAS row overwrites cboTemporada.Codigo, so when there are several
                ' rows the last one wins.
                For Each dr As DataRow In items.Select("identificador='TEMPORADAS'")
                    cboTemporada.Codigo = dr.Item("iditem")
                Next
                ' its colours: the list of the characteristic its children carry, with theirs ticked (cargarColores)
                Dim hijos As DataTable = Producto_BL.traerItemsDeHijos(cboProducto.Codigo)
                ' If the product has child rows, the characteristic of the first child is put into
                ' the colour combo. Otherwise cargarColores runs.
                If hijos.Rows.Count > 0 Then cboCaracteristicasColorTelas.Codigo = hijos.Rows(0)("idcaracteristica") Else cargarColores()



                ' Takes the last four characters of Codigo_Producto, so "TEL0012" gives "0012". A
                ' code shorter than four characters throws here and lands in the Catch.
                Secuencia_Producto = Obj_BE.Codigo_Producto.Substring(Obj_BE.Codigo_Producto.Length - 4, 4)

                generico()

            End If
        Catch ex As Exception
            ' Any failure while loading only shows an alert, and fields set before the failure
            ' keep their new values.
            AlertControl1.Show(Me, "Error", ex.Message, "", My.Resources.problema)

        End Try
    End Sub

    Private Sub gvColores_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvColores.CellValueChanged
        ' Commits the edited cell to the grid's data source before generaHijos runs.
        gvColores.UpdateCurrentRow()
        cboCaracteristicasColorTelas.Focus()
        generaHijos()

    End Sub

    Private Sub cboModelo_Actualizado(ByVal Valor As String) Handles cboModelo.Actualizado
        generico()
    End Sub

    Sub agregarCaracteristica()
        Try
            ' Val turns an empty or non-numeric code into 0, so this branch needs an item to be
            ' selected.
            If Val(cboItemsCaracteristicas.Codigo) <> 0 Then
                Dim row As DataRow
                row = TBCaracteristicas.NewRow
                ' Each value is copied from the first row of the combo's Tabla, not looked up by
                ' code.
                row.Item("iditem") = cboItemsCaracteristicas.Tabla.Rows(0).Item("iditem")
                row.Item("item") = cboItemsCaracteristicas.Tabla.Rows(0).Item("item")
                row.Item("caracteristica") = cboCaracteristicas.Tabla.Rows(0).Item("caracteristica")
                row.Item("identificador") = cboCaracteristicas.Tabla.Rows(0).Item("identificador")
                TBCaracteristicas.Rows.Add(row)
                gcCaracteristicas.DataSource = TBCaracteristicas
                gvCaracteristicas.BestFitColumns()

                ' Cargar_Codigo runs only when General.CredencialSistema equals 156.
                If General.CredencialSistema = 156 Then
                    Cargar_Codigo()
                End If

                ' Clearing both combos and focusing the first one leaves the form ready for the
                ' next characteristic.
                cboCaracteristicas.Limpiar()
                cboItemsCaracteristicas.Limpiar()
                cboCaracteristicas.Focus()
            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Item.", "", My.Resources.problema)
                cboItemsCaracteristicas.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAgregarCaracteristica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgregarCaracteristica.Click
        agregarCaracteristica()
    End Sub

    Private Sub cboCaracteristicas_Actualizado(ByVal Valor As String) Handles cboCaracteristicas.Actualizado
        If Val(cboCaracteristicas.Codigo) <> 0 Then
            ' The item combo is restricted to the chosen characteristic, so code "7" gives
            ' "a.idcaracteristica=7".
            cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" & Val(cboCaracteristicas.Codigo)
        End If
    End Sub

    Private Sub btnEliminaCaracteristica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminaCaracteristica.Click
        If gvCaracteristicas.GetFocusedRowCellValue("iditem") <> Nothing Then
            Dim row As DataRow
            Dim Filas() As DataRow
            ' Every row sharing the focused iditem is removed, so duplicates of that item go
            ' together.
            Filas = TBCaracteristicas.Select("iditem=" & gvCaracteristicas.GetFocusedRowCellValue("iditem"))
            For Each row In Filas
                TBCaracteristicas.Rows.Remove(row)
            Next
            ' AcceptChanges commits the removals so the table holds no deleted rows.
            TBCaracteristicas.AcceptChanges()
            gvCaracteristicas.RefreshData()
        End If
    End Sub

    Private Sub cbMarca_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMarca.EditValueChanged
        ' The abbreviation is copied only when the selected brand has one. Otherwise
        ' txtAbreviadoMarca keeps its previous text.
        If Not IsDBNull(cbMarca.GetColumnValue("abreviado")) Then
            txtAbreviadoMarca.EditValue = cbMarca.GetColumnValue("abreviado")
        End If
    End Sub
End Class
