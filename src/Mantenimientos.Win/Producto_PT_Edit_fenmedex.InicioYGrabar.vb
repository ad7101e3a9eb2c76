' Loads and saves a finished product (a parent code with child codes, price lists and
' characteristics) on a DevExpress edit form. Inicio builds the in-memory child-code and
' price-list tables, fills the combo sources, and then fills the controls from an existing product
' (_Id_Registro) or copies fields from another (Idclonar). Grabar runs validar, copies the
' controls and those tables into the shared BE entity, and saves either a new parent or new child
' codes, depending on cboProducto. Cargar_Linea and Cargar_SubLinea reload the category → line →
' sub-line combo chain.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class Producto_PT_Edit_fenmedex
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Must run once per form instance: Columns.Add throws a DuplicateNameException if a column
    ''' name already exists, and Grabar reads these tables by the column names created here.
    ''' </summary>
    Sub Inicio()
        Try
            ' Child-code rows; Grabar sends only codigo, descripcion, iditem_color and
            ' iditem_talla, so the color, talla and codigo_padre text columns are never saved.
            TBCodigos.Columns.Add("codigo_padre", GetType(String))
            TBCodigos.Columns.Add("codigo", GetType(String))
            TBCodigos.Columns.Add("descripcion", GetType(String))
            TBCodigos.Columns.Add("color", GetType(String))
            TBCodigos.Columns.Add("talla", GetType(String))
            TBCodigos.Columns.Add("iditem_color", GetType(Integer))
            TBCodigos.Columns.Add("iditem_talla", GetType(Integer))
            TBCodigos.AcceptChanges()

            ' Price rows; Grabar reads idlista, idprecio, precio and porc_descuento, and turns a
            ' null porc_descuento into 0.
            TBListaPrecios.Columns.Add("idlista", GetType(Integer))
            TBListaPrecios.Columns.Add("idprecio", GetType(Integer))
            TBListaPrecios.Columns.Add("precio", GetType(Decimal))
            TBListaPrecios.Columns.Add("porc_descuento", GetType(Decimal))
            TBListaPrecios.Columns.Add("lista", GetType(String))
            TBListaPrecios.Columns.Add("tipo_precio", GetType(String))
            TBListaPrecios.AcceptChanges()

            'Descripciones Cargar ComboBox
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB
            'Es proceso tendria que esta como Producto pero mientras tanto
            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            cbCategoria.Properties.DataSource = TB_Categoria
            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto
            TBMarcas = Marca_BL.Lista_CB(False, False)
            cbMarca.Properties.DataSource = TBMarcas

            ' A non-empty id means edit mode: BE becomes the stored product and the controls
            ' mirror it. With an empty id, only an empty characteristics table is loaded.
            If _Id_Registro <> "" Then
                BE = Producto_BL.Obtener(_Id_Registro)
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto(Id_Registro)
                GridControl1.DataSource = TBCaracteristicas
                GridView1.BestFitColumns()
                IdAuditoria = BE.IdAuditoria
                txtPadre.EditValue = BE.Codigo_Producto
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                cbTipoProducto.EditValue = BE.Tipo_Producto
                cbMarca.EditValue = BE.Codigo_Marca
                txtCodBarras.EditValue = BE.Codigo_Barras
                txtProducto2.EditValue = BE.Producto2

                ' The purchase code comes from a separate call, so BE alone does not carry it into
                ' txtCodCompra.
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                txtCodCompra.EditValue = BECompra.Codigo_Compra

                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
                chkGenerico.EditValue = BE.Flag_Padre
            Else
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto("")
            End If


            ' Runs after the edit branch, so when both ids are set the clone's values win. The
            ' parent code, barcode, purchase code and Generico flag are not copied. IdAuditoria is
            ' reset to 0 and BE now holds the cloned entity, so Grabar overwrites its fields
            ' before saving.
            If Idclonar <> "" Then
                BE = Producto_BL.Obtener(Idclonar)
                IdAuditoria = 0
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado
                chInafecto.EditValue = BE.Flag_Inafecto
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex
                cbTipoProducto.EditValue = BE.Tipo_Producto
                cbMarca.EditValue = BE.Codigo_Marca
                txtProducto2.EditValue = BE.Producto2
                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
            End If
            ' Runs after the data load. Its visibility and enabling changes do not depend on the
            ' loaded values.
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub personaliza()
        ' Only the listed credentials change the form: fenmedex shows the machinery check, and the
        ' others named here enable the parent code box. Any other credential keeps the designer
        ' defaults.
        Select Case General.CredencialSistema
            Case General.eCredencial.fenmedex
                chkMaquinaria.Visible = True
            Case General.eCredencial.Branolio
                txtPadre.Enabled = True
            Case General.eCredencial.TELLELIX, General.eCredencial.JaldeVex, General.eCredencial.Boreal, General.eCredencial.TelvoMex_FyH
                txtPadre.Enabled = True
        End Select
    End Sub

    Sub Grabar()
        Try
            ' validar returns True when at least one check failed, so True here aborts the save.
            If validar() = True Then
                Exit Sub
            End If
            BE.IdAuditoria = IdAuditoria
            BE.Codigo_Producto = txtPadre.EditValue
            BE.Producto = txtProducto.EditValue
            BE.Producto2 = txtProducto2.EditValue
            ' An empty selection becomes "" or 0 in BE instead of a null reference. After validar
            ' these branches mostly take the Else path.
            If cbUnidadMedida.EditValue = Nothing Then
                BE.Codigo_UniMed = ""
            Else
                BE.Codigo_UniMed = cbUnidadMedida.EditValue
            End If
            If cbCategoria.EditValue = Nothing Then
                BE.Idcategoria = 0
            Else
                BE.Idcategoria = cbCategoria.EditValue
            End If
            If cbLinea.EditValue = Nothing Then
                BE.Idlinea = 0
            Else
                BE.Idlinea = cbLinea.EditValue
            End If
            If cbSubLinea.EditValue = Nothing Then
                BE.Idsublinea = 0
            Else
                BE.Idsublinea = cbSubLinea.EditValue
            End If
            BE.Codigo_Estado = chEstado.EditValue
            If cbMarca.EditValue = Nothing Then
                BE.Codigo_Marca = 0
            Else
                BE.Codigo_Marca = cbMarca.EditValue
            End If
            ' These flags are forced to "N" and Flag_Padre to "S" no matter what the checkboxes
            ' show. Only the machinery flag comes from its control.
            BE.Flag_Inafecto = "N"
            BE.Flag_Percepcion = "N"
            BE.Flag_planificacion = "N"
            BE.Flag_maquinaria = chkMaquinaria.EditValue
            BE.Flag_No_Kardex = "N"
            BE.Flag_Padre = "S"
            BE.Tipo_Producto = 0
            BE.Codigo_Barras = txtCodBarras.EditValue
            BE.Tipo_Producto = cbTipoProducto.EditValue
            BE.Secuencia_Producto = Secuencia_Producto

            Dim TBCompras As New List(Of Producto_BE.CompraBE)
            ' Compras
            BECompra = New Producto_BE.CompraBE
            ' BE.Compras is assigned only when a purchase code is entered. With an empty code,
            ' BECompra is cleared and BE.Compras is left as it was.
            If txtCodCompra.EditValue <> "" Then
                BECompra.Codigo_Compra = txtCodCompra.EditValue
                TBCompras.Add(BECompra)
                BE.Compras = TBCompras
            Else
                BECompra = Nothing
            End If
            ' hijos
            Dim Tbhijos As New List(Of Producto_BE.HijosBE)
            Dim BeHijos As Producto_BE.HijosBE
            ' Each grid row becomes one HijosBE. A DBNull in any of the four read columns fails
            ' the assignment and ends in the Catch alert, with nothing saved.
            For Each row As DataRow In TBCodigos.Rows
                BeHijos = New Producto_BE.HijosBE
                BeHijos.Codigo_hijo = row.Item("codigo")
                BeHijos.Descripcion = row.Item("descripcion")
                BeHijos.Iditem_color = row.Item("iditem_color")
                BeHijos.Iditem_talla = row.Item("iditem_talla")
                Tbhijos.Add(BeHijos)
            Next
            BE.Hijos = Tbhijos

            'lista de precios
            Dim lista As New List(Of Producto_BE.ListaPreciosBE)
            Dim modelo As Producto_BE.ListaPreciosBE
            For Each Row As DataRow In TBListaPrecios.Rows
                modelo = New Producto_BE.ListaPreciosBE()
                modelo.Idlista = Val(Row.Item("idlista"))
                modelo.Idprecio = Val(Row.Item("idprecio"))
                modelo.Precio = Val(Row.Item("precio"))
                ' porc_descuento may be null on rows added without a discount. For example, a row
                ' with precio 25 and a null discount is sent with Descuento 0.
                modelo.Descuento = IIf(IsDBNull(Row.Item("porc_descuento")), 0, Row.Item("porc_descuento"))
                lista.Add(modelo)
            Next
            BE.ListaPrecios = lista

            Call caracteristicas()

            ' An empty cboProducto means a new parent product is being created. Otherwise the
            ' child codes are added to the selected product.
            If cboProducto.Codigo = Nothing Then
                ' Checks for duplicates by the parent code only. A count above 0 stops the save
                ' before anything is written.
                If Producto_BL.Contar_Registro(txtPadre.EditValue, 0, 0, 0, 0) > 0 Then
                    AlertControl1.Show(Me, "Error", "El Código de Producto ya existe", "", My.Resources.problema)
                    Exit Sub
                End If
                If Producto_BL.nuevoProductoTerminado(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & txtPadre.EditValue, "Ok", My.Resources.ok)
                    ' Codigo_padre keeps the saved code after the form closes. Close is reached
                    ' only on success, so a failure leaves the form open for correction.
                    Codigo_padre = txtPadre.Text
                    Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                ' Every child code is checked first, and the first one that already exists aborts
                ' the whole save. For example, with codes A1 and A2 where A2 exists, neither is
                ' saved.
                For Each row As DataRow In TBCodigos.Rows
                    If Producto_BL.Contar_Registro(row.Item("codigo"), 0, 0, 0, 0) > 0 Then
                        AlertControl1.Show(Me, "Denegado", "El Código " & row.Item("codigo") & " ya existe.", "", My.Resources.problema)
                        Exit Sub
                    End If
                Next
                If Producto_BL.nuevoHijoProductoTerminado(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Producto: " & txtPadre.EditValue, "Ok", My.Resources.ok)
                    Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs every check instead of stopping at the first one, so several alerts can appear. Focus
    ''' ends on the last failing control in this order, which is txtProducto when the description is
    ''' empty.
    ''' </summary>
    Public Function validar() As Boolean
        Dim a As Boolean = False
        ' Temporada and Coordinado are required here, but Grabar does not copy them into BE.
        If cboTemporada.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Temporada.", "", My.Resources.problema)
            cboTemporada.Focus()
            a = True
        End If
        If cboCoordinado.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Coordinador.", "", My.Resources.problema)
            cboCoordinado.Focus()
            a = True
        End If
        If cbMarca.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Marca.", "", My.Resources.problema)
            cbMarca.Focus()
            a = True
        End If
        If cbCategoria.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Categoria.", "", My.Resources.problema)
            cbCategoria.Focus()
            a = True
        End If
        If cbLinea.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Linea.", "", My.Resources.problema)
            cbLinea.Focus()
            a = True
        End If
        If cbSubLinea.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Sub Linea.", "", My.Resources.problema)
            cbSubLinea.Focus()
            a = True
        End If
        If cbUnidadMedida.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una U.M. .", "", My.Resources.problema)
            cbUnidadMedida.Focus()
            a = True
        End If
        ' In VB, a Nothing EditValue compares equal to "", so an untouched box fails this check as
        ' well.
        If txtPadre.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "No se a ingresado el código Padre .", "", My.Resources.problema)
            txtPadre.Focus()
            a = True
        End If
        If txtProducto.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Descripción.", "", My.Resources.problema)
            txtProducto.Focus()
            a = True
        End If
        Return a
    End Function

    ''' <summary>
    ''' Rebuilds BE.Caracteristicas from TBCaracteristicas, keeping only each row's iditem. The
    ''' table must have an iditem column, and an empty table gives an empty list.
    ''' </summary>
    Sub otrasCaracteristicas()
        Dim ListaCaracteristicas As New List(Of Producto_BE.CaracteristicasBE)
        Dim modelo As Producto_BE.CaracteristicasBE
        For Each fila As DataRow In TBCaracteristicas.Rows
            modelo = New Producto_BE.CaracteristicasBE()
            modelo.Iditem = fila.Item("iditem")
            ListaCaracteristicas.Add(modelo)
        Next
        BE.Caracteristicas = ListaCaracteristicas
    End Sub
    ''' <summary>
    ''' Clears both dependent combos before reloading, so a line or sub-line from the previous
    ''' category cannot stay selected. The lines are filtered by cbCategoria.EditValue.
    ''' </summary>
    Public Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = Nothing
            cbSubLinea.Properties.DataSource = Nothing
            cbLinea.EditValue = Nothing
            cbSubLinea.EditValue = Nothing
            TB_Linea = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
            cbLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Needs the category and line that are currently selected. TB_Linea must already be filled by
    ''' Cargar_Linea, because it is read below; if it is still Nothing, the error ends in the Catch
    ''' alert.
    ''' </summary>
    Public Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing
            TB_SubLinea = FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea
            ' When the chosen line has no sub-lines but lines exist, there is no sub-line
            ' selection to wait for, so Cargar_Codigo runs right away.
            If TB_SubLinea.Rows.Count = 0 And TB_Linea.Rows.Count <> 0 Then
                Me.Cargar_Codigo()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
