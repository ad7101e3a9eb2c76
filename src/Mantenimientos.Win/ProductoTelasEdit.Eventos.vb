Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Handlers of this fabric screen, as its twins ProductoEdit_talraDor and ProductoEdit_Exit have them:
' the generic code and description, and one child code per ticked colour.
Partial Public Class ProductoTelasEdit

    ''' <summary>
    ''' Generic code: "T" (company 1) or "P", category sequence, line and sub-line abbreviations, and
    ''' "I"/"N" for imported or national. The description joins category, supplier, season, line,
    ''' sub-line and fabric name.
    ''' </summary>
    Sub generico()
        If Not String.IsNullOrEmpty(cboProducto.Codigo) Then Exit Sub
        txtGenerico.EditValue = IIf(ConfigurationManager.AppSettings("idempresa") = "1", "T", "P") & cbCategoria.GetColumnValue("secuencia_categoria") & cbLinea.GetColumnValue("abreviado") & cbSubLinea.GetColumnValue("abreviado") & rgTipoCompra.EditValue
        txtProducto.EditValue = Trim(cbCategoria.Text & " " & txtAbreviadoProveedor.EditValue & " " & txtAbreviadoTemporada.EditValue & " " & cbLinea.Text & " " & cbSubLinea.Text & " " & cboNombreTela.Descripcion)
        generaHijos()
    End Sub

    ''' <summary>One child per ticked colour that is not one yet: generic + supplier + season + colour abbreviations.</summary>
    Sub generaHijos()
        If TBCodigos.Columns.Count = 0 OrElse Not TBColores.Columns.Contains("ok") Then Exit Sub
        TBCodigos.Clear()
        For Each c As DataRow In TBColores.Select("ok=True AND hijo=False")
            Dim item As DataRow = TBCodigos.NewRow
            item("generico") = txtGenerico.EditValue
            item("codigo") = txtGenerico.EditValue & txtAbreviadoProveedor.EditValue & txtAbreviadoTemporada.EditValue & c("abreviado")
            item("descripcion") = txtProducto.EditValue & " " & c("item") & " " & c("prov")
            item("color") = c("abreviado")
            item("print") = IIf(c("print") = True, "S", "")
            item("iditem_color") = c("iditem")
            TBCodigos.Rows.Add(item)
        Next
        TBCodigos.AcceptChanges()
        GridControl2.DataSource = TBCodigos
        GridView2.BestFitColumns()
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        GridView1.UpdateCurrentRow()
        generaHijos()
    End Sub

    Private Sub cboCaracteristicasColorTelas_Actualizado(ByVal Valor As String) Handles cboCaracteristicasColorTelas.Actualizado
        If Val(cboCaracteristicasColorTelas.Codigo) <> 0 Then cargarColores()
    End Sub

    Private Sub cboTemporada_Actualizado(ByVal Valor As String) Handles cboTemporada.Actualizado
        If cboTemporada.Tabla Is Nothing OrElse cboTemporada.Tabla.Rows.Count = 0 Then Exit Sub
        txtAbreviadoTemporada.EditValue = cboTemporada.Tabla.Rows(0)("abreviado")
        generico()
    End Sub

    Private Sub cboProveedor_Actualizado(ByVal Valor As String) Handles cboProveedor.Actualizado
        If Val(cboProveedor.Codigo) = 0 OrElse cboProveedor.Tabla Is Nothing OrElse cboProveedor.Tabla.Rows.Count = 0 Then Exit Sub
        If cboProveedor.Tabla.Columns.Contains("minicodigo") Then txtAbreviadoProveedor.EditValue = cboProveedor.Tabla.Rows(0)("minicodigo")
        generico()
    End Sub

    Private Sub cboNombreTela_Actualizado(ByVal Valor As String) Handles cboNombreTela.Actualizado
        generico()
    End Sub

    Private Sub cboCodProveedor_Actualizado(ByVal Valor As String) Handles cboCodProveedor.Actualizado
        generico()
    End Sub

    Private Sub rgTipoCompra_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTipoCompra.SelectedIndexChanged
        generico()
    End Sub

    ''' <summary>Puts the supplier's code for the fabric on the focused colour; it goes into its child's description.</summary>
    Private Sub btnCodProv_Click(sender As Object, e As EventArgs) Handles btnCodProv.Click
        Dim fila As DataRow = GridView1.GetFocusedDataRow
        If fila Is Nothing OrElse String.IsNullOrEmpty(cboCodProveedor.Codigo) Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir un color y el codigo del proveedor.", "", My.Resources.problema)
            Exit Sub
        End If
        fila("prov") = cboCodProveedor.Descripcion
        fila("ok") = True
        generaHijos()
    End Sub

    ''' <summary>Creates a new fabric name as an item of the fabric-name characteristic and selects it.</summary>
    Private Sub btnNuevaTela_Click(sender As Object, e As EventArgs) Handles btnNuevaTela.Click
        Dim c As DataTable = BLCaracteristicas.traerCaracteristicaPorIdentificador("NOMBRE TELA")
        If c Is Nothing OrElse c.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe configurar la caracteristica NOMBRE TELA.", "", My.Resources.problema)
            Exit Sub
        End If
        Dim frm As New CaracteristicasItemEdit
        frm.Idcaracteristica = CInt(c.Rows(0)("idcaracteristica"))
        frm.DescripcionCaracteristica = CStr(c.Rows(0)("caracteristica"))
        frm.ShowDialog()
        If frm.Tag = 1 Then
            ' The item just saved is the newest of its characteristic.
            Dim items As DataTable = BLCaracteristicas.traerItemsPorCaracteristica(frm.Idcaracteristica)
            If items.Rows.Count > 0 Then cboNombreTela.Codigo = items.Compute("max(iditem)", "").ToString
        End If
    End Sub

    ''' <summary>Picking an existing fabric loads it, so new colours are added under its generic code.</summary>
    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        If String.IsNullOrEmpty(cboProducto.Codigo) Then Exit Sub
        Dim p As Producto_BE = Producto_BL.Obtener(cboProducto.Codigo)
        If p Is Nothing OrElse String.IsNullOrEmpty(p.Codigo_Producto) Then Exit Sub
        cbCategoria.EditValue = p.Idcategoria
        cbLinea.EditValue = p.Idlinea
        cbSubLinea.EditValue = p.Idsublinea
        cbMarca.EditValue = p.Codigo_Marca
        cbUnidadMedida.EditValue = p.Codigo_UniMed
        cboTipoProducto.EditValue = p.Tipo_Producto
        txtProducto.EditValue = p.Producto
        txtGenerico.EditValue = p.Codigo_Producto
        ' its supplier and season, whose abbreviations go into the codes of its new colours
        cboProveedor.Codigo = p.Idpersona
        For Each t As DataRow In Producto_BL.traerCaracteristiasPorProducto(p.Codigo_Producto).Select("identificador='TEMPORADAS'")
            cboTemporada.Codigo = t("iditem")
        Next
        Dim ficha As Producto_BE.FichaTecnicaBE = Producto_BL.traerFichaTecnicaTelas(p.Codigo_Producto)
        If ficha IsNot Nothing Then
            txtAncho.EditValue = ficha.Ancho
            txtRendimiento.EditValue = ficha.Rendimiento
            txtDensidad.EditValue = ficha.Densidad
            rbTipoTela.EditValue = ficha.Tubular_abierta
        End If
        ' its colours: the list of the characteristic its children carry, with theirs ticked (cargarColores)
        Dim hijos As DataTable = Producto_BL.traerItemsDeHijos(p.Codigo_Producto)
        If hijos.Rows.Count > 0 Then cboCaracteristicasColorTelas.Codigo = hijos.Rows(0)("idcaracteristica") Else cargarColores()
        generaHijos()
    End Sub

    ''' <summary>The generic code takes letters and digits only.</summary>
    Private Sub txtGenerico_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtGenerico.KeyPress
        If Not (Char.IsLetterOrDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub

End Class
