' Loads a product into this edit screen, lets the user change it, and stores it back through
' Producto_BL. Choosing a category fills the line lookup, and choosing a line fills the sub-line
' lookup. For a new product, choosing a sub-line also builds the code and the sequence. The
' characteristic rows live in TBCaracteristicas, where the add and remove buttons edit them before
' Grabar copies them into BE. Inicio must run first, because Grabar writes into the BE it loaded,
' or into the field's initial BE for a new record, and reuses IdAuditoria.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Load, save and family cascade of this product screen, in the manner of Man_Producto_Edit (Inicio,
' Grabar, Cargar_Linea, Cargar_SubLinea) with the controls this screen has.
Partial Public Class ProductoCompletoEdit

    Private Sub ProductoCompletoEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Public Sub Inicio()
        Try
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB()
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            cbCategoria.Properties.DataSource = TB_Categoria
            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            ' Runs for new records too, with an empty id, so the table gets the columns that the
            ' add button and Grabar rely on.
            TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto(If(_Id_Registro, ""))
            If Not String.IsNullOrEmpty(_Id_Registro) Then
                BE = Producto_BL.Obtener(_Id_Registro)
                IdAuditoria = BE.IdAuditoria
                txtCodigo.EditValue = BE.Codigo_Producto
                txtCodigo.Properties.ReadOnly = True
                txtProducto.EditValue = BE.Producto
                txtProducto2.EditValue = BE.Producto2
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                ' Each assignment fires the cascade below. Setting the category binds its lines
                ' before the line is set, and setting the line binds its sub-lines before the
                ' sub-line is set. The sub-line handler then exits because _Id_Registro is filled,
                ' so the stored code is kept.
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
                chkGenerico.EditValue = BE.Flag_Padre
                cbTipoProducto.EditValue = BE.Tipo_Producto
                cbMarca.EditValue = BE.Codigo_Marca
                txtCodBarras.EditValue = BE.Codigo_Barras
                txtToleranciaIngreso.EditValue = BE.Tolerancia_ingreso
                ' A supplier id of zero or less leaves the supplier picker untouched.
                If BE.Idpersona > 0 Then cboProveedor.Codigo = BE.Idpersona
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                txtCodCompra.EditValue = BECompra.Codigo_Compra
            End If
            GridControl1.DataSource = TBCaracteristicas
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Stores the product with its purchase code and characteristics; Tag "1" tells the caller to reload.</summary>
    Public Sub Grabar()
        Try
            ' Val turns an empty or Nothing category into 0, which counts as no category chosen.
            If String.IsNullOrEmpty(CStr(txtCodigo.EditValue)) OrElse String.IsNullOrEmpty(CStr(txtProducto.EditValue)) OrElse Val(cbCategoria.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar el codigo, la descripcion y la categoria.", "", My.Resources.problema)
                Exit Sub
            End If
            ' Only the fields assigned here change, so any other property of a loaded BE keeps its
            ' stored value.
            BE.IdAuditoria = IdAuditoria
            BE.Codigo_Producto = txtCodigo.EditValue
            BE.Producto = txtProducto.EditValue
            BE.Producto2 = txtProducto2.EditValue
            BE.Codigo_UniMed = If(cbUnidadMedida.EditValue, "").ToString
            BE.Idcategoria = Val(cbCategoria.EditValue)
            BE.Idlinea = Val(cbLinea.EditValue)
            BE.Idsublinea = Val(cbSubLinea.EditValue)
            BE.Codigo_Estado = chEstado.EditValue
            BE.Flag_Inafecto = chInafecto.EditValue
            BE.Flag_Percepcion = chPercepcion.EditValue
            BE.Flag_No_Kardex = chNoKardex.EditValue
            BE.Flag_planificacion = chkPlanificacion.EditValue
            BE.Flag_maquinaria = chkMaquinaria.EditValue
            BE.Flag_Padre = chkGenerico.EditValue
            BE.Tipo_Producto = Val(cbTipoProducto.EditValue)
            BE.Codigo_Marca = Val(cbMarca.EditValue)
            BE.Codigo_Barras = txtCodBarras.EditValue
            BE.Tolerancia_ingreso = Val(txtToleranciaIngreso.EditValue)
            BE.Idpersona = Val(cboProveedor.Codigo)
            ' Stays 0 unless the sub-line handler produced a sequence for a new record.
            BE.Secuencia_Producto = Secuencia_Producto
            BE.ListaPrecios = Nothing
            ' A product is sent with at most one purchase entry, and with none when the purchase
            ' code is empty.
            BE.Compras = Nothing
            If CStr(txtCodCompra.EditValue) <> "" Then
                BECompra = New Producto_BE.CompraBE
                BECompra.Codigo_Compra = txtCodCompra.EditValue
                BE.Compras = New List(Of Producto_BE.CompraBE) From {BECompra}
            End If
            Dim lista As New List(Of Producto_BE.CaracteristicasBE)
            ' Only the item and characteristic ids of each row are sent, and the display columns
            ' are not.
            For Each fila As DataRow In TBCaracteristicas.Rows
                BECaracteristicas = New Producto_BE.CaracteristicasBE
                BECaracteristicas.Iditem = fila("iditem")
                BECaracteristicas.Idcaracterisca = fila("idcaracteristica")
                lista.Add(BECaracteristicas)
            Next
            BE.Caracteristicas = lista
            Dim ok As Boolean
            If String.IsNullOrEmpty(_Id_Registro) Then
                ' The duplicate-code check applies only to new records; an update keeps the
                ' read-only loaded code.
                If Producto_BL.Contar_Registro(BE.Codigo_Producto, 0, 0, 0, 0) > 0 Then
                    AlertControl1.Show(Me, "Error", "El Código de Producto ya existe", "", My.Resources.problema)
                    Exit Sub
                End If
                ok = Producto_BL.Nuevo(BE)
            Else
                ok = Producto_BL.Actualiza(BE)
            End If
            If ok Then
                Me.Tag = "1"
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        ' The lookups are unbound and their values cleared, so a line or sub-line from the
        ' previous category cannot stay selected.
        cbLinea.Properties.DataSource = Nothing
        cbSubLinea.Properties.DataSource = Nothing
        cbLinea.EditValue = Nothing
        cbSubLinea.EditValue = Nothing
        TB_Linea = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
        cbLinea.Properties.DataSource = TB_Linea
    End Sub

    Private Sub cbLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbLinea.EditValueChanged
        cbSubLinea.Properties.DataSource = Nothing
        cbSubLinea.EditValue = Nothing
        TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
        cbSubLinea.Properties.DataSource = TB_SubLinea
    End Sub

    ''' <summary>A new product gets the next code of its family: category 2, line 3 and sub-line 3 digits and a 4-digit sequence.</summary>
    Private Sub cbSubLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbSubLinea.EditValueChanged
        ' Existing records keep their code. A sub-line cleared by the category or line cascade
        ' produces no code.
        If Not String.IsNullOrEmpty(_Id_Registro) OrElse cbSubLinea.EditValue Is Nothing Then Exit Sub
        Try
            Dim prefijo As String = Format(cbCategoria.GetColumnValue("secuencia_categoria"), "00") & Format(cbLinea.GetColumnValue("secuencia_linea"), "000") & Format(cbSubLinea.GetColumnValue("secuencia_sublinea"), "000")
            Secuencia_Producto = Producto_BL.Obtener_Codigo_Top("SUBSTRING(codigo_producto,1,8)='" & prefijo & "'")
            ' A returned sequence of 15 gives 010020030015 with the prefix above.
            txtCodigo.EditValue = prefijo & Secuencia_Producto.ToString("0000")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboCaracteristicas_Actualizado(ByVal Valor As String) Handles cboCaracteristicas.Actualizado
        ' A zero characteristic code leaves the item filter as it was.
        If Val(cboCaracteristicas.Codigo) <> 0 Then cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" & Val(cboCaracteristicas.Codigo)
    End Sub

    ''' <summary>Adds the chosen item; a product holds one item per characteristic.</summary>
    Private Sub btnAgregarCaracteristica_Click(sender As Object, e As EventArgs) Handles btnAgregarCaracteristica.Click
        If Val(cboItemsCaracteristicas.Codigo) = 0 OrElse Val(cboCaracteristicas.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Item.", "", My.Resources.problema)
            Exit Sub
        End If
        ' This check keeps one row per characteristic, whatever item is chosen.
        If TBCaracteristicas.Select("idcaracteristica=" & Val(cboCaracteristicas.Codigo)).Length > 0 Then
            AlertControl1.Show(Me, "Denegado", "Ya existe Caracteristica", "", My.Resources.problema)
            Exit Sub
        End If
        Dim dr As DataRow = TBCaracteristicas.NewRow
        ' For a new product this can be empty until a sub-line has produced the code.
        dr("codigo_producto") = If(txtCodigo.EditValue, "")
        dr("idcaracteristica") = Val(cboCaracteristicas.Codigo)
        dr("caracteristica") = cboCaracteristicas.Descripcion
        dr("iditem") = Val(cboItemsCaracteristicas.Codigo)
        dr("item") = cboItemsCaracteristicas.Descripcion
        TBCaracteristicas.Rows.Add(dr)
        GridView1.BestFitColumns()
        ' Both pickers are cleared so the next add starts from a fresh choice.
        cboCaracteristicas.Limpiar()
        cboItemsCaracteristicas.Limpiar()
    End Sub

    Private Sub btnEliminaCaracteristica_Click(sender As Object, e As EventArgs) Handles btnEliminaCaracteristica.Click
        Dim fila As DataRow = GridView1.GetFocusedDataRow
        If fila Is Nothing Then Exit Sub
        ' The row is removed outright rather than marked deleted, so Grabar simply leaves it out
        ' of the list it sends.
        TBCaracteristicas.Rows.Remove(fila)
        GridView1.RefreshData()
    End Sub

End Class
