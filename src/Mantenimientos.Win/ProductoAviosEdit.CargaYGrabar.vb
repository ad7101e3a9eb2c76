' Load fills every lookup, then shows the product named by Id_Registro, or else idclonar. When it
' is a clone, the code, audit id and purchase code are left out, so saving creates a new product.
' Choosing a category reloads the lines, and choosing a line reloads the sub-lines. Grabar checks
' the code and description, rejects a duplicate code for a new product, and copies the editors
' into BE. It then calls Nuevo or Actualiza and closes on success.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' The trimmings (avios) product screen's work, as ProductoTelasEdit does it for fabrics: Id_Registro is the
' product code ("" for a new one), idclonar a product to copy.
Partial Public Class ProductoAviosEdit

    Private Sub ProductoAviosEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            cbCategoria.Properties.DataSource = TB_Categoria
            TBVigencia = BLCaracteristicas.traerItemsPorCaracteristica(30)
            cbVigencia.Properties.DataSource = TBVigencia
            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()
            cboTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            gcHijos.DataSource = TBHijos
            ' Id_Registro takes precedence over idclonar. With both empty the form opens blank for
            ' a new product.
            Dim codigo = If(String.IsNullOrEmpty(Id_Registro), idclonar, Id_Registro)
            If Not String.IsNullOrEmpty(codigo) Then
                BE = Producto_BL.Obtener(codigo)
                ' A clone starts with audit id 0. An edited product keeps its own.
                IdAuditoria = If(codigo = Id_Registro, BE.IdAuditoria, 0)
                ' A clone leaves the code empty, so the user must give a new one, which Grabar
                ' checks for duplicates.
                If codigo = Id_Registro Then txtGenerico.EditValue = BE.Codigo_Producto
                txtDescripcion.EditValue = BE.Producto
                txtProducto2.EditValue = BE.Producto2
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                ' Each of these assignments fires its EditValueChanged handler. That loads the
                ' lines before cbLinea is set, and the sub-lines before cbSubLinea is set, so this
                ' order must be kept.
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                cbMarca.EditValue = BE.Codigo_Marca
                cbTipoProducto.EditValue = BE.Tipo_Producto
                cboTipoProducto.EditValue = BE.Tipo_Producto
                txtCodBarras.EditValue = BE.Codigo_Barras
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
                cboProveedor.Codigo = BE.Idpersona
                ' Only an existing product has a purchase code to show.
                If codigo = Id_Registro Then txtCodCompra.EditValue = Producto_BL.Obtener_Compra(codigo).Codigo_Compra
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        ' Only the line list is replaced here. The sub-line list changes when a new line is
        ' picked.
        TB_Linea = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
        cbLinea.Properties.DataSource = TB_Linea
    End Sub

    Private Sub cbLinea_EditValueChanged(sender As Object, e As EventArgs) Handles cbLinea.EditValueChanged
        TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
        cbSubLinea.Properties.DataSource = TB_SubLinea
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' A Nothing code becomes "", so an empty editor fails the check below.
        Dim codigo = CStr(If(txtGenerico.EditValue, ""))
        If codigo = "" OrElse CStr(txtDescripcion.EditValue) = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar el codigo y la descripcion", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            ' The duplicate check runs only for a new product, since an edited one already owns
            ' its code.
            If String.IsNullOrEmpty(Id_Registro) AndAlso Producto_BL.Contar_Registro(codigo, 0, 0, 0, 0) > 0 Then
                AlertControl1.Show(Me, "Denegado", "El Código ya existe.", "", My.Resources.problema)
                Exit Sub
            End If
            BE.Codigo_Producto = codigo
            BE.Producto = txtDescripcion.EditValue
            BE.Producto2 = txtProducto2.EditValue
            BE.Codigo_UniMed = CStr(If(cbUnidadMedida.EditValue, ""))
            ' Val turns an empty lookup into 0.
            BE.Idcategoria = Val(CStr(cbCategoria.EditValue))
            BE.Idlinea = Val(CStr(cbLinea.EditValue))
            BE.Idsublinea = Val(CStr(cbSubLinea.EditValue))
            BE.Codigo_Estado = chEstado.EditValue
            BE.Flag_Inafecto = chInafecto.EditValue
            BE.Flag_Percepcion = chPercepcion.EditValue
            BE.Flag_No_Kardex = chNoKardex.EditValue
            BE.Codigo_Marca = Val(CStr(cbMarca.EditValue))
            BE.Tipo_Producto = cboTipoProducto.EditValue
            BE.Codigo_Barras = txtCodBarras.EditValue
            BE.Flag_planificacion = chkPlanificacion.EditValue
            BE.Flag_maquinaria = chkMaquinaria.EditValue
            BE.Idpersona = Val(cboProveedor.Codigo)
            BE.IdAuditoria = IdAuditoria
            ' An empty Id_Registro (new or cloned) inserts, anything else updates. The Boolean
            ' result decides which message follows.
            If If(String.IsNullOrEmpty(Id_Registro), Producto_BL.Nuevo(BE), Producto_BL.Actualiza(BE)) Then
                ' The saved code is kept in codigo_padre, which outlives the window once it
                ' closes.
                codigo_padre = codigo
                AlertControl1.Show(Me, "Grabar", "Se grabo el Producto: " & BE.Producto, "", My.Resources.ok)
                Close()
            Else
                ' The window stays open with the entered values, so the user can retry.
                AlertControl1.Show(Me, "Denegado", "No se grabo el registro", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
