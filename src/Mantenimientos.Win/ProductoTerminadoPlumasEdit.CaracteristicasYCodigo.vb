' Builds a finished product's code and name from the chosen attribute lookups, loads the sub-line
' list that depends on category and line, keeps a grid of extra characteristics, and collects
' every selected item id into BE. When an attribute lookup changes, generico rebuilds txtCodigo,
' txtProducto and codigo_generico from scratch. For a new record, Cargar_Codigo then adds a
' sequence number to that code. Cargar_Subinea calls Cargar_Codigo itself when the chosen line has
' no sub-lines. These methods share the form fields TB_Categoria, TB_Linea, TB_SubLinea,
' TBCaracteristicas, codigo_generico and Secuencia_Producto.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ProductoTerminadoPlumasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing

            ' The sub-line table is reloaded for the current category and line, after the old
            ' binding and selection have been cleared.
            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea

            ' VB's And evaluates both sides, so TB_Linea must already be loaded. A code is
            ' generated here only when the line has no sub-lines, so the line is the last level of
            ' the hierarchy.
            If TB_SubLinea.Rows.Count = 0 And TB_Linea.Rows.Count <> 0 Then
                Cargar_Codigo()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Cargar_Codigo()
        Try
            ' Only new records, where _Id_Registro is empty, get a code. Existing records keep the
            ' code they have.
            If _Id_Registro = "" Then
                Secuencia_Producto = 0

                If General.CredencialSistema = General.eCredencial.Plumas Then
                    Dim filasCategoria As DataRow() = TB_Categoria.Select("idcategoria = " & cbCategoria.EditValue)
                    Dim filasLinea As DataRow() = TB_Linea.Select("idlinea='" & cbLinea.EditValue & "'")
                    Dim filasSubLinea As DataRow() = TB_SubLinea.Select("idsublinea='" & cbSubLinea.EditValue & "'")

                    ' The filter matches stored codes whose text, minus the last three characters,
                    ' equals codigo_generico, with quotes doubled for the SQL literal. The result
                    ' is appended to whatever txtCodigo holds, so generico must have set the
                    ' prefix just before. For example, a result of 7 appends "007".
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,len(codigo_producto)-3)='" & Replace(codigo_generico, "'", "''") & "'")
                    txtCodigo.EditValue = txtCodigo.EditValue & Secuencia_Producto.ToString("000")
                Else
                    ' The filter compares positions 1–2 with the category, 3–5 with the line and
                    ' 6–8 with the sub-line. For example, "01", "ABC", "XYZ" and a sequence of 12
                    ' give "01ABCXYZ0012". Values above 9999 print more than four digits.
                    Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,2)='" & Replace(cbCategoria.EditValue & "", "'", "''") & "' AND SUBSTRING(codigo_producto,3,3)='" & Replace(cbLinea.EditValue & "", "'", "''") & "' AND SUBSTRING(codigo_producto,6,3)='" & Replace(cbSubLinea.EditValue & "", "'", "''") & "'")

                    txtCodigo.EditValue = cbCategoria.EditValue & cbLinea.EditValue & cbSubLinea.EditValue & Secuencia_Producto.ToString("0000")
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnAgregarCaracteristica_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregarCaracteristica.Click
        Try
            ' Val turns an empty or non-numeric code into 0, so the item is rejected.
            If Val(cboItemsCaracteristicas.Codigo) <> 0 Then
                Dim Nueva_Fila As DataRow
                Nueva_Fila = TBCaracteristicas.NewRow
                ' The item and characteristic values are read from row 0 of each lookup's Tabla,
                ' which is taken to hold the selected record.
                Nueva_Fila("iditem") = cboItemsCaracteristicas.Tabla.Rows.Item(0)("iditem")
                Nueva_Fila("item") = cboItemsCaracteristicas.Tabla.Rows.Item(0)("item")
                Nueva_Fila("caracteristica") = cboCaracteristicas.Tabla.Rows.Item(0)("caracteristica")

                TBCaracteristicas.Rows.Add(Nueva_Fila)

                GridControl1.DataSource = TBCaracteristicas
                GridView1.BestFitColumns()

                ' Both lookups are cleared and focus returns to the characteristic, ready for the
                ' next entry.
                cboCaracteristicas.Limpiar()
                cboItemsCaracteristicas.Limpiar()
                cboCaracteristicas.Focus()
            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Item.", "", My.Resources.problema)
                cboItemsCaracteristicas.Focus()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboCaracteristicas_Actualizado(ByVal Valor As String) Handles cboCaracteristicas.Actualizado
        If Val(cboCaracteristicas.Codigo) <> 0 Then
            ' The item lookup is narrowed to the chosen characteristic. A zero or empty code
            ' leaves the previous filter in place.
            cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" & cboCaracteristicas.Codigo
        End If
    End Sub

    Private Sub btnEliminaCaracteristica_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminaCaracteristica.Click
        ' Every row with the focused iditem is removed, so an item added twice goes in one click.
        ' The loop walks the array returned by Select, so removing rows from the table does not
        ' disturb it.
        If GridView1.GetFocusedRowCellValue("iditem") <> 0 Then
            Dim Eliminar As DataRow
            Dim drr As DataRow() = TBCaracteristicas.Select("iditem=" & GridView1.GetFocusedRowCellValue("iditem"))
            For i As Integer = 0 To drr.Length - 1
                Eliminar = drr(i)
                TBCaracteristicas.Rows.Remove(Eliminar)
            Next
            GridView1.RefreshData()
        End If
    End Sub

    Public Sub generico()

        ' Code, name and codigo_generico all start over from the sub-line. Each set attribute's
        ' abbreviation is then appended in a fixed order: size, fabric type, color, applications,
        ' measure. For example, sub-line "CAM" with size "M" and color "AZ" gives "CAMMAZ".
        txtProducto.EditValue = cbSubLinea.Text
        txtCodigo.EditValue = txtAbreviadoSublinea.EditValue
        codigo_generico = txtAbreviadoSublinea.EditValue & ""

        ' An unset code skips the attribute, so it adds nothing to the code or the name.
        If cboTalla.Codigo <> Nothing Then
            txtCodigo.EditValue = txtCodigo.EditValue & cboTalla.Tabla.Rows(0).Item("abreviado")
            txtProducto.EditValue = txtProducto.EditValue & " " & cboTalla.Descripcion

            codigo_generico = codigo_generico & cboTalla.Tabla.Rows(0).Item("abreviado")
        End If

        If cboTipoTela.Codigo <> Nothing Then
            txtCodigo.EditValue = txtCodigo.EditValue & cboTipoTela.Tabla.Rows(0).Item("abreviado")
            txtProducto.EditValue = txtProducto.EditValue & " " & cboTipoTela.Descripcion

            codigo_generico = codigo_generico & cboTipoTela.Tabla.Rows(0).Item("abreviado")
        End If

        If cboColor.Codigo <> Nothing Then
            txtCodigo.EditValue = txtCodigo.EditValue & cboColor.Tabla.Rows(0).Item("abreviado")
            txtProducto.EditValue = txtProducto.EditValue & " " & cboColor.Descripcion

            codigo_generico = codigo_generico & cboColor.Tabla.Rows(0).Item("abreviado")
        End If

        If cboAplicaciones.Codigo <> Nothing Then
            txtCodigo.EditValue = txtCodigo.EditValue & cboAplicaciones.Tabla.Rows(0).Item("abreviado")
            txtProducto.EditValue = txtProducto.EditValue & " " & cboAplicaciones.Descripcion

            codigo_generico = codigo_generico & cboAplicaciones.Tabla.Rows(0).Item("abreviado")
        End If

        If cboMedida.Codigo <> Nothing Then
            txtCodigo.EditValue = txtCodigo.EditValue & cboMedida.Tabla.Rows(0).Item("abreviado")
            txtProducto.EditValue = txtProducto.EditValue & " " & cboMedida.Descripcion

            codigo_generico = codigo_generico & cboMedida.Tabla.Rows(0).Item("abreviado")
        End If

    End Sub

    ''' <summary>
    ''' A brand change also rebuilds the code and name, even though the brand adds nothing to them.
    ''' </summary>
    Private Sub cbMarca_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboMarca.EditValueChanged
        generico()
    End Sub

    Public Sub caracteristicas()
        ' Entries are added in this order: season, size, fabric type, color, measure, the
        ' radio-group application, the application lookup, color1, color2, then the grid rows.
        ' Duplicate ids are not removed.
        Dim caracteristicass As List(Of Producto_BE.CaracteristicasBE) = New List(Of Producto_BE.CaracteristicasBE)
        Dim caracteristica As Producto_BE.CaracteristicasBE

        caracteristica = New Producto_BE.CaracteristicasBE
        ' The season is always added without a Val check, unlike every attribute below it.
        caracteristica.Iditem = cboTemporada.Codigo
        caracteristicass.Add(caracteristica)

        If Val(cboTalla.Codigo) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = cboTalla.Codigo
            caracteristicass.Add(caracteristica)
        End If

        If Val(cboTipoTela.Codigo) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = cboTipoTela.Codigo
            caracteristicass.Add(caracteristica)
        End If

        If Val(cboColor.Codigo) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = cboColor.Codigo
            caracteristicass.Add(caracteristica)
        End If

        If Val(cboMedida.Codigo) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = cboMedida.Codigo
            caracteristicass.Add(caracteristica)
        End If

        If Val(rgAplicaciones.EditValue) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = rgAplicaciones.EditValue
            caracteristicass.Add(caracteristica)
        End If
        If Val(cboAplicaciones.Codigo) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = cboAplicaciones.Codigo
            caracteristicass.Add(caracteristica)
        End If

        If Val(cboColor1.Codigo) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = cboColor1.Codigo
            caracteristicass.Add(caracteristica)
        End If

        If Val(cboColor2.Codigo) > 0 Then
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = cboColor2.Codigo
            caracteristicass.Add(caracteristica)
        End If

        For Each fila As DataRow In TBCaracteristicas.Rows
            caracteristica = New Producto_BE.CaracteristicasBE
            caracteristica.Iditem = fila.Item("iditem")
            caracteristicass.Add(caracteristica)
        Next

        ' The whole characteristics list on BE is replaced, not merged with what it held before.
        BE.Caracteristicas = caracteristicass

    End Sub

    Private Sub cboTalla_Actualizado(ByVal Valor As String) Handles cboTalla.Actualizado
        generico()
    End Sub

    Private Sub cboTipoTela_Load(ByVal valor As String) Handles cboTipoTela.Actualizado
        generico()
    End Sub

    Private Sub cboColor_Load(ByVal valor As String) Handles cboColor.Actualizado
        generico()
    End Sub

    Private Sub cboMedida_Load(ByVal valor As String) Handles cboMedida.Actualizado
        generico()
    End Sub

    ''' <summary>
    ''' A season change rebuilds the code and name too, though generico reads no season value.
    ''' </summary>
    Private Sub cboTemporada_Actualizado(ByVal valor As String) Handles cboTemporada.Actualizado
        generico()
    End Sub

    ''' <summary>
    ''' Each attribute lookup's Actualizado event triggers a full rebuild, so the code and name
    ''' always reflect the current selections.
    ''' </summary>
    Private Sub cboAplicaciones_Actualizado(ByVal valor As String) Handles cboAplicaciones.Actualizado
        generico()
    End Sub

End Class
