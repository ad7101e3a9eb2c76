' Maintains the characteristics, fabric-type and season data, child codes and recipe of a finished
' product in the edit form. Season, fabric-type and design-code changes call Cargar_Codigo and
' then generico to rebuild the generic code, once both category and line are chosen. Picking an
' existing product fills the fields, the recipe grid and the season from stored data. Checked
' colour and size rows are crossed into child codes in TBCodigos. Characteristic and recipe rows
' are kept in the form's DataTables TBCaracteristicas and TBReceta, which back their grids.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ProductoEdit_PT_talraDor
    Inherits DevExpress.XtraEditors.XtraForm

#Region "VARIABLES GLOBALES"

#End Region

    ''' <summary>
    ''' Reacts only to a non-zero season code and once category and line are both above zero,
    ''' copying the season abbreviation from the first row of the combo's table before the code is
    ''' rebuilt.
    ''' </summary>
    Private Sub cboTemporada_Actualizado(ByVal Valor As String) Handles cboTemporada.Actualizado
        If Val(cboTemporada.Codigo) = 0 Then Exit Sub
        If (cbCategoria.EditValue > 0) And (cbLinea.EditValue > 0) Then
            txtAbreviadoTemporada.EditValue = cboTemporada.Tabla.Rows(0)("abreviado")
            Cargar_Codigo()
            generico()
        End If
    End Sub

    ''' <summary>
    ''' Joins the six abbreviation and design-code fields in a fixed order, so line "CA", design
    ''' "105", subline "M", season "V", fabric "T" and brand "X" give "CA105MVTX". It also resets
    ''' the product name to the line's display text.
    ''' </summary>
    Public Sub generico()
        txtGenerico.EditValue = txtAbreviadoLinea.EditValue & txtCodDiseno.EditValue & txtAbreviadoSublinea.EditValue & txtAbreviadoTemporada.EditValue & txtAbreviadoTipoTela.EditValue & txtAbreviadoMarca.EditValue
        txtProducto.EditValue = cbLinea.Text
    End Sub

    Private Sub cboCodProveedor_Actualizado(ByVal Valor As String)
        generico()
    End Sub

    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        Try
            If (cboProducto.Codigo <> "") Then
                ' Loads the stored product and pushes its category, line, subline, unit, brand and
                ' type into the combos before the recipe and characteristics are fetched.
                Dim bePro As Producto_BE = Producto_BL.Obtener(cboProducto.Codigo)
                cbCategoria.EditValue = bePro.Idcategoria
                cbLinea.EditValue = bePro.Idlinea
                cbSubLinea.EditValue = bePro.Idsublinea
                txtProducto.EditValue = bePro.Producto
                txtGenerico.EditValue = bePro.Codigo_Producto
                cbUnidadMedida.EditValue = bePro.Codigo_UniMed

                cbMarca.EditValue = bePro.Codigo_Marca
                cbTipoProducto.EditValue = bePro.Tipo_Producto
                ' The stored recipe replaces whatever recipe rows the form held, and the grid is
                ' rebound to it.
                TBReceta = Producto_BL.traerReceta(cboProducto.Codigo)
                gcReceta.DataSource = TBReceta
                gvReceta.BestFitColumns()
                Dim dt As New DataTable
                dt = Producto_BL.traerCaracteristiasPorProducto(cboProducto.Codigo)
                Dim rows() As DataRow
                ' Only rows whose identifier is TEMPORADAS are used. When several match, each
                ' assignment overwrites the last, so the final row's item sets the season.
                rows = dt.Select("identificador='TEMPORADAS'")
                For i As Integer = 0 To rows.Length - 1
                    Dim row As DataRow = rows(i)
                    cboTemporada.Codigo = row("iditem")
                Next
                ' Takes the last four characters of the stored code as the sequence, so
                ' "CA105MV0012" gives 12. A code shorter than four characters makes Substring
                ' throw, and the Catch then stops the load with only the earlier fields
                ' filled and shows the error.
                Secuencia_Producto = CInt(bePro.Codigo_Producto.Substring(bePro.Codigo_Producto.Length - 4, 4))
                ' Runs after the stored code and name were shown, so the generic code and name on
                ' screen end up rebuilt from the current abbreviation fields and line text.
                generico()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", ex.Message, "", My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the season handler: a fabric-type change only rebuilds the code when category
    ''' and line are both above zero, taking the abbreviation from the combo's first row.
    ''' </summary>
    Private Sub cboModelo_Actualizado(ByVal Valor As String) Handles cboTipoTela.Actualizado
        If (cbCategoria.EditValue > 0) And (cbLinea.EditValue > 0) Then
            txtAbreviadoTipoTela.EditValue = cboTipoTela.Tabla.Rows(0)("abreviado")
            Cargar_Codigo()
            generico()
        End If
    End Sub

    ''' <summary>
    ''' Builds one characteristic row from the first row of each combo's table: the item id and name
    ''' from the item combo, the characteristic name and identifier from the characteristic combo.
    ''' </summary>
    Sub agregarCaracteristica()
        Try
            If Val(cboItemsCaracteristicas.Codigo) <> 0 Then
                Dim Nueva_Fila As DataRow
                Nueva_Fila = TBCaracteristicas.NewRow
                Nueva_Fila("iditem") = cboItemsCaracteristicas.Tabla.Rows(0)("iditem")
                Nueva_Fila("item") = cboItemsCaracteristicas.Tabla.Rows(0)("item")
                Nueva_Fila("caracteristica") = cboCaracteristicas.Tabla.Rows(0)("caracteristica")
                Nueva_Fila("identificador") = cboCaracteristicas.Tabla.Rows(0)("identificador")
                TBCaracteristicas.Rows.Add(Nueva_Fila)
                gcCaracteristicas.DataSource = TBCaracteristicas
                gvCaracteristicas.BestFitColumns()
                ' Code regeneration after adding a characteristic happens only when
                ' General.CredencialSistema equals 156.
                If General.CredencialSistema = 156 Then
                    Cargar_Codigo()
                End If
                ' Both combos are cleared and focus returns to the characteristic combo, ready for
                ' the next pair.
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

    Private Sub btnAgregarCaracteristica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarCaracteristica.Click
        agregarCaracteristica()
    End Sub

    Private Sub cboCaracteristicas_Actualizado(ByVal Valor As String) Handles cboCaracteristicas.Actualizado
        If Val(cboCaracteristicas.Codigo) <> 0 Then
            ' Narrows the item combo to items of the chosen characteristic; a zero or blank code
            ' leaves the previous filter in place.
            cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" & cboCaracteristicas.Codigo
        End If
    End Sub

    Private Sub btnEliminaCaracteristica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaCaracteristica.Click
        ' Every row with the focused item id is removed, not just the focused one. AcceptChanges
        ' then commits the table so the grid shows no pending deletions.
        If gvCaracteristicas.GetFocusedRowCellValue("iditem") <> Nothing Then
            Dim rows() As DataRow
            rows = TBCaracteristicas.Select("iditem=" & gvCaracteristicas.GetFocusedRowCellValue("iditem"))
            For i As Integer = 0 To rows.Length - 1
                Dim row As DataRow = rows(i)
                TBCaracteristicas.Rows.Remove(row)
            Next
            TBCaracteristicas.AcceptChanges()
            gvCaracteristicas.RefreshData()
        End If
    End Sub

    Private Sub cbMarca_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMarca.EditValueChanged
        ' A DBNull abbreviation leaves the previous brand abbreviation in place. The generic code
        ' is not rebuilt here; it picks up the new value on the next generico call.
        If Not IsDBNull(cbMarca.GetColumnValue("abreviado")) Then
            txtAbreviadoMarca.EditValue = cbMarca.GetColumnValue("abreviado")
        End If
    End Sub

    Private Sub gcColores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcColores.Click
        generaHijos()
    End Sub

    ''' <summary>
    ''' Rebuilds the child-code table from scratch as the cross product of checked colours and
    ''' checked sizes, so 2 colours and 3 sizes yield 6 rows. With no colour rows the table is left
    ''' empty and the grid is not rebound.
    ''' </summary>
    Sub generaHijos()
        TBCodigos.Clear()

        If TBColores.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim rowsColores() As DataRow
        rowsColores = TBColores.Select("ok=True")
        For i As Integer = 0 To rowsColores.Length - 1
            Dim rowColores As DataRow = rowsColores(i)

            Dim rowsTallas() As DataRow
            rowsTallas = TBTallas.Select("ok=True")
            For j As Integer = 0 To rowsTallas.Length - 1
                Dim rowTallas As DataRow = rowsTallas(j)
                Dim Nueva_Fila As DataRow
                Nueva_Fila = TBCodigos.NewRow
                Nueva_Fila("codigo_padre") = txtGenerico.EditValue
                ' Each child code is the generic code plus the colour and size abbreviations, e.g.
                ' "CA105MV" & "RJ" & "S" gives "CA105MVRJS". The description joins the product
                ' name, colour and size with spaces.
                Nueva_Fila("codigo") = txtGenerico.EditValue & rowColores("abreviado") & rowTallas("abreviado")
                Nueva_Fila("descripcion") = txtProducto.EditValue & " " & rowColores("item") & " " & rowTallas("item")
                Nueva_Fila("color") = rowColores("item")
                Nueva_Fila("talla") = rowTallas("item")
                Nueva_Fila("iditem_color") = rowColores("iditem")
                Nueva_Fila("iditem_talla") = rowTallas("iditem")
                TBCodigos.Rows.Add(Nueva_Fila)
            Next
        Next
        TBCodigos.AcceptChanges()
        gcHijos.DataSource = TBCodigos
        gvHijos.BestFitColumns()
    End Sub

    Private Sub gcTallas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcTallas.Click
        generaHijos()
    End Sub

    Private Sub cboTallas_Actualizado(ByVal Valor As String) Handles cboTallas.Actualizado
        If Val(cboTallas.Codigo) > 0 Then
            ' Loading sizes replaces TBTallas and drops earlier checks. The child codes stay as
            ' they were until the next grid click calls generaHijos.
            TBTallas = BLCaracteristicas.traerItemsPorCaracteristica(CInt(cboTallas.Codigo))
            gcTallas.DataSource = TBTallas
            gvTallas.BestFitColumns()
        End If
    End Sub

    Private Sub cboColores_Actualizado(ByVal Valor As String) Handles cboColores.Actualizado
        If Val(cboColores.Codigo) > 0 Then
            ' Same as sizes: a new colour characteristic replaces TBColores, and children wait for
            ' the next grid click.
            TBColores = BLCaracteristicas.traerItemsPorCaracteristica(CInt(cboColores.Codigo))
            gcColores.DataSource = TBColores
            gvColores.BestFitColumns()
        End If
    End Sub

    Private Sub btnAgregarReceta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarReceta.Click
        receta()
    End Sub

    ''' <summary>
    ''' Adds one component line to the recipe, returning early when no component code is chosen.
    ''' </summary>
    Sub receta()
        If cboCodigo.Codigo = Nothing Then

            Return
        End If
        If txtCantidad.EditValue = Nothing AndAlso txtCantidad.EditValue = 0 Then

            Return
        End If

        Dim Nueva_Fila As DataRow
        Nueva_Fila = TBReceta.NewRow
        Nueva_Fila("codigo_producto") = cboCodigo.Codigo
        Nueva_Fila("cantidad") = txtCantidad.EditValue
        ' The unit of measure comes from the first row of the component combo's table, and the
        ' product text from its description.
        Nueva_Fila("codigo_unimed") = cboCodigo.Tabla.Rows(0)("codigo_unimed")
        Nueva_Fila("producto") = cboCodigo.Descripcion
        TBReceta.Rows.Add(Nueva_Fila)
        TBReceta.AcceptChanges()
        gvReceta.RefreshData()
        gvReceta.BestFitColumns()

        ' Clears the component and resets the quantity to zero after each add, so the next line
        ' starts blank.
        cboCodigo.Limpiar()
        txtCantidad.EditValue = 0.0
    End Sub

    Private Sub btnEliminarReceta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarReceta.Click
        ' The filter quotes the component code as text, and every recipe row with that code is
        ' removed and committed.
        If gvReceta.GetFocusedRowCellValue("codigo_producto") <> Nothing Then
            Dim rows() As DataRow
            rows = TBReceta.Select("codigo_producto='" & gvReceta.GetFocusedRowCellValue("codigo_producto") & "'")
            For i As Integer = 0 To rows.Length - 1
                Dim row As DataRow = rows(i)
                TBReceta.Rows.Remove(row)
            Next
            TBReceta.AcceptChanges()
            gvReceta.RefreshData()
        End If
    End Sub

    Private Sub cboTemporada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTemporada.Load

    End Sub

    Private Sub cboModelo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipoTela.Load

    End Sub

    ''' <summary>
    ''' Each edit of the design code rebuilds the generic code, but only while category and line are
    ''' both above zero.
    ''' </summary>
    Private Sub txtCodDiseno_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodDiseno.EditValueChanged
        If (cbCategoria.EditValue > 0) And (cbLinea.EditValue > 0) Then
            Cargar_Codigo()
            generico()
        End If
    End Sub
End Class
