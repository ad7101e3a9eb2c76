' Builds product codes and descriptions on the product edit form. Cargar_Codigo gets the next
' sequence from Producto_BL. It filters on code prefixes made from the selected category, line,
' sub-line or brand, and the filter depends on General.CredencialSistema. generico then combines
' that shared Secuencia_Producto with the category and brand numbers into txtGenerico, and builds
' the description in txtProducto. generaHijos gives each ticked colour its own child code. The
' combo and grid handlers re-run these steps in order: sequence first, then generic code, then
' children.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ProductoEdit_Exit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal in the filters
    ''' built below.
    ''' </summary>
    Private Function Sql_Texto(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Runs only for a new record (_Id_Registro empty) and resets the code and sequence first. Each
    ''' branch passes a SUBSTRING filter to Obtener_Codigo_Top, and whatever it returns becomes the
    ''' sequence. If a lookup finds no row, indexing (0) throws and the alert is shown.
    ''' </summary>
    Sub Cargar_Codigo()
        Try
            If _Id_Registro = "" Then
                Me.txtCodigo.EditValue = ""
                Me.Secuencia_Producto = 0
                ' The filter expects a 2-character category, then a 3-character line at position 3
                ' and a 3-character sub-line at position 6. For example, AB + CDE + FGH with
                ' sequence 12 gives ABCDEFGH0012.
                If General.CredencialSistema = General.eCredencial.CONFECCIONES Or General.CredencialSistema = General.eCredencial.PRENDA_DE_VESTIR Or General.CredencialSistema = 140 Then
                    Dim aTB_Categoria() As DataRow = Me.TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim aTB_Linea() As DataRow = Me.TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Dim aTB_SubLinea() As DataRow = Me.TB_SubLinea.Select("idsublinea='" & Me.cbSubLinea.EditValue & "'")
                    Me.Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Sql_Texto(aTB_Categoria(0).Item("abreviado")) & "' AND SUBSTRING(codigo_producto,3,3)='" & Sql_Texto(aTB_Linea(0).Item("abreviado")) & "' AND SUBSTRING(codigo_producto,6,3)='" & Sql_Texto(aTB_SubLinea(0).Item("abreviado")) & "'")
                    Me.txtCodigo.EditValue = aTB_Categoria(0).Item("abreviado") & aTB_Linea(0).Item("abreviado") & aTB_SubLinea(0).Item("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = General.eCredencial.FARMACIA Then
                    Dim aTB_Categoria() As DataRow = Me.TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim aTB_Linea() As DataRow = Me.TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Dim aTB_SubLinea() As DataRow = Me.TB_SubLinea.Select("idsublinea='" & Me.cbSubLinea.EditValue & "'")
                    ' Here category plus line together fill positions 1 to 3, and the sub-line
                    ' fills positions 4 and 5.
                    Me.Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Sql_Texto(aTB_Categoria(0).Item("abreviado")) & Sql_Texto(aTB_Linea(0).Item("abreviado")) & "' AND SUBSTRING(codigo_producto,4,2)='" & Sql_Texto(aTB_SubLinea(0).Item("abreviado")) & "'")
                    Me.txtCodigo.EditValue = aTB_Categoria(0).Item("abreviado") & aTB_Linea(0).Item("abreviado") & aTB_SubLinea(0).Item("abreviado") & Secuencia_Producto.ToString("0000")
                ElseIf General.CredencialSistema = 130 Then
                    Dim aTB_Categoria() As DataRow = Me.TB_Categoria.Select("idcategoria = " & Me.cbCategoria.EditValue)
                    Dim aTB_Linea() As DataRow = Me.TB_Linea.Select("idlinea='" & Me.cbLinea.EditValue & "'")
                    Me.Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,3)='" & Sql_Texto(aTB_Categoria(0).Item("abreviado")) & Sql_Texto(aTB_Linea(0).Item("abreviado")) & "'")
                    ' This branch leaves out the sub-line and pads the sequence to five digits
                    ' instead of four.
                    Me.txtCodigo.EditValue = aTB_Categoria(0).Item("abreviado") & aTB_Linea(0).Item("abreviado") & Secuencia_Producto.ToString("00000")
                ElseIf General.CredencialSistema = 135 Then

                Else
                    ' This path only sets the sequence and leaves txtCodigo empty. The 2-digit
                    ' category number and 2-digit brand are the same prefix that generico puts at
                    ' the front of txtGenerico.
                    Me.Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("substring(codigo_producto,1,2)='" & Sql_Texto(Format(Me.cbCategoria.GetColumnValue("secuencia_categoria"), "00")) & "' and SUBSTRING(codigo_producto,3,2)='" & Sql_Texto(Format(Me.cbMarca.EditValue, "00")) & "'")
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboTemporada_Actualizado(ByVal Valor As String) Handles cboTemporada.Actualizado
        ' Category and line must both be chosen before anything is rebuilt, because Cargar_Codigo
        ' looks up their rows.
        If Val(cboTemporada.Codigo) = 0 Then Exit Sub
        If Me.cbCategoria.EditValue > 0 And Me.cbLinea.EditValue > 0 Then
            Me.txtAbreviadoTemporada.EditValue = cboTemporada.Tabla.Rows(0).Item("abreviado")
            Cargar_Codigo()
            generico()
        End If
    End Sub

    Private Sub cboProveedor_Actualizado(ByVal Valor As String) Handles cboProveedor.Actualizado
        If Val(cboProveedor.Codigo) <> 0 Then
            ' Cargar_Codigo runs before generico so that generico uses the freshly looked-up
            ' sequence.
            Cargar_Codigo()
            Me.txtAbreviadoProveedor.EditValue = cboProveedor.Tabla.Rows(0).Item("minicodigo")
            generico()
        End If
    End Sub

    Sub generico()
        ' Entries shown as (GENERAL) add nothing to the description. The season description is
        ' appended with no separating space.
        Dim categoria As String = IIf(Me.cbCategoria.Text = "(GENERAL)", "", Me.cbCategoria.Text)
        Dim linea As String = IIf(Me.cbLinea.Text = "(GENERAL)", "", Me.cbLinea.Text)
        Dim sublinea As String = IIf(Me.cbSubLinea.Text = "(GENERAL)", "", Me.cbSubLinea.Text)
        Dim Categoria_codii As String = Format(Me.cbCategoria.GetColumnValue("secuencia_categoria"), "00")
        Dim marca_codi As String = Format(Me.cbMarca.EditValue, "00")
        ' For example, category number 3, brand 7 and sequence 12 give 03070012.
        Me.txtGenerico.EditValue = Categoria_codii & marca_codi & Secuencia_Producto.ToString("0000")
        Me.txtProducto.EditValue = categoria & " " & linea & " " & sublinea & cboTemporada.Descripcion
    End Sub

    Private Sub cboCodProveedor_Actualizado(ByVal Valor As String)
        generico()
    End Sub

    Sub generaHijos()
        ' The table is rebuilt from scratch, so a colour that was unticked drops out. Each colour
        ' with ok=True gives exactly one child row, unless it is a child already (hijo).
        Me.TBCodigos.Clear()
        ' Colours that are already children are skipped, so they never get a second code.
        For Each r_color As DataRow In Me.TBColores.Select("ok=True AND hijo=False")
            Dim registro As DataRow = Me.TBCodigos.NewRow
            registro.Item("generico") = Me.txtGenerico.EditValue
            ' A child code is the generic code followed by the colour abbreviation, so the generic
            ' code must be built before this runs.
            registro.Item("codigo") = Me.txtGenerico.EditValue & r_color.Item("abreviado")

            registro.Item("descripcion") = Me.txtProducto.EditValue & " " & r_color.Item("abreviado") & " " & r_color.Item("prov")
            registro.Item("color") = r_color.Item("abreviado")
            registro.Item("print") = IIf(r_color.Item("print") = True, "S", "")
            registro.Item("iditem_color") = r_color.Item("iditem")
            Me.TBCodigos.Rows.Add(registro)
        Next
        ' Accepting changes leaves the new rows Unchanged rather than Added.
        Me.TBCodigos.AcceptChanges()

        GridControl2.DataSource = Me.TBCodigos
        Me.GridView2.BestFitColumns()
    End Sub

    Private Sub cboCaracteristicasColorTelas_Actualizado(ByVal Valor As String) Handles cboCaracteristicasColorTelas.Actualizado
        If Val(cboCaracteristicasColorTelas.Codigo) <> 0 Then
            cargarColores()
        End If
    End Sub

    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        Try
            ' Loads an existing product into the form. The category, line, sub-line, supplier and
            ' unit fields come straight from the stored record.
            If cboProducto.Codigo <> "" Then
                Dim c_producto As Producto_BE = Producto_BL.Obtener(cboProducto.Codigo)
                Me.cbCategoria.EditValue = c_producto.Idcategoria
                Me.cbLinea.EditValue = c_producto.Idlinea
                Me.cbSubLinea.EditValue = c_producto.Idsublinea
                Me.cboProveedor.Codigo = c_producto.Idpersona
                Me.txtProducto.EditValue = c_producto.Producto
                Me.txtGenerico.EditValue = c_producto.Codigo_Producto
                Me.cbUnidadMedida.EditValue = c_producto.Codigo_UniMed


                Dim c_fichatecnicaTelas As New Producto_BE.FichaTecnicaBE
                c_fichatecnicaTelas = Producto_BL.traerFichaTecnicaTelas(cboProducto.Codigo)
                txtAncho.EditValue = c_fichatecnicaTelas.Ancho
                txtRendimiento.EditValue = c_fichatecnicaTelas.Rendimiento
                txtDensidad.EditValue = c_fichatecnicaTelas.Densidad
                rbTipoTela.EditValue = c_fichatecnicaTelas.Tubular_abierta

                Dim dt_caracteristicas As New DataTable
                dt_caracteristicas = Producto_BL.traerCaracteristiasPorProducto(cboProducto.Codigo)
                Dim r_caracteristicas() As DataRow = dt_caracteristicas.Select("identificador='TEMPORADAS'")
                ' If the product has several season rows, the last one read is the one kept.
                For Each r_fila As DataRow In r_caracteristicas
                    cboTemporada.Codigo = r_fila.Item("iditem")
                Next
                ' its colours: the list of the characteristic its children carry, with theirs ticked (cargarColores)
                Dim hijos As DataTable = Producto_BL.traerItemsDeHijos(cboProducto.Codigo)
                If hijos.Rows.Count > 0 Then cboCaracteristicasColorTelas.Codigo = hijos.Rows(0)("idcaracteristica") Else cargarColores()

                'Mostrar la secuencia desde el producto
                Secuencia_Producto = CInt(c_producto.Codigo_Producto.Substring(c_producto.Codigo_Producto.Length - 4, 4))


                ' This rebuilds txtGenerico from the current combos and sequence, which replaces
                ' the stored code set a few lines above.
                generico()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub gvColores_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvColores.CellValueChanged
        ' The edit is committed to TBColores first, so generaHijos reads the new ok value. Moving
        ' focus off the grid ends the cell edit.
        gvColores.UpdateCurrentRow()
        Me.cboCaracteristicasColorTelas.Focus()
        generaHijos()
    End Sub


    Private Sub cbMarca_EditValueChanged(sender As Object, e As EventArgs) Handles cbMarca.EditValueChanged
        ' The brand is part of the code prefix, so the sequence is looked up again before the
        ' generic code is rebuilt.
        Cargar_Codigo()
        generico()
    End Sub

End Class
