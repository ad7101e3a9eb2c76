' Collects the product edit form's values into the shared BE entity and saves it as a new product
' or as an update, and reloads the cascading category, line, subline and group combos. Grabar
' validates, copies each control into BE, builds the purchase-code and price-list child
' collections, and applies credential-specific checks: Farmacia requires a price and BarCode
' rejects a repeated barcode. It then runs helper steps and calls Nuevo or Actualiza depending on
' _Id_Registro. The loaders share the TB_Linea, TB_SubLinea and TBGrupos tables, so
' Cargar_SubLinea reads TB_Linea and Cargar_Grupos reads TB_SubLinea, and each parent level must
' be loaded before its child.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities

Partial Public Class Man_Producto_Edit
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub Grabar()
        Try
            ' A failed DevExpress validation leaves without an alert here, since the provider
            ' marks the offending editors itself.
            If Not DxValidationProvider1.Validate Then Exit Sub

            ' validar returns True when saving must stop, so a True result aborts before BE is
            ' touched.
            If validar() Then Exit Sub
            BE.IdAuditoria = IdAuditoria
            BE.Codigo_Producto = txtCodigo.EditValue
            BE.Codigo_Padre = txtPadre.EditValue
            BE.Producto = txtProducto.EditValue
            BE.nombre_producto = txtNombreProducto.EditValue
            ' A combo with no selection is stored as an empty string or zero instead of Nothing;
            ' the same pattern repeats for category, line, subline, group, brand and product type.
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

            If cboGrupo.EditValue = Nothing Then
                BE.Idgrupo = 0
            Else
                BE.Idgrupo = cboGrupo.EditValue
            End If

            BE.Codigo_Estado = chEstado.EditValue
            If cbMarca.EditValue = Nothing Then
                BE.Codigo_Marca = 0
            Else
                BE.Codigo_Marca = cbMarca.EditValue
            End If

            BE.Flag_Inafecto = chInafecto.EditValue
            BE.flag_donacion = chdonacion.EditValue
            BE.flag_icbper = chflag_bolsa.EditValue
            BE.Flag_Percepcion = chPercepcion.EditValue
            BE.Flag_planificacion = chkPlanificacion.EditValue
            BE.Secuencia_Producto = Secuencia_Producto
            BE.Flag_No_Kardex = chNoKardex.EditValue
            BE.Coleccion = txtColeccion.EditValue
            BE.flag_gratuita = Chgratuita.EditValue

            If cbTipoProducto.EditValue = Nothing Then
                BE.Tipo_Producto = 0
            Else
                BE.Tipo_Producto = cbTipoProducto.EditValue
            End If

            BE.Codigo_Barras = txtCodBarras.EditValue
            BE.Producto2 = txtProducto2.EditValue
            BE.flag_requiere_lote = chkManejoLotes.EditValue
            BE.peso_bruto = txtPesoBruto.EditValue
            BE.peso_neto = txtPesoNeto.EditValue

            Dim lstCompra As New List(Of Producto_BE.CompraBE)
            ' BE.Compras is assigned only when a purchase code is typed; with a blank code
            ' BE.Compras keeps whatever value it already held and BECompra ends as Nothing.
            BECompra = New Producto_BE.CompraBE

            If txtCodCompra.EditValue <> "" Then
                BECompra.Codigo_Compra = txtCodCompra.EditValue
                lstCompra.Add(BECompra)
                Me.BE.Compras = lstCompra
            Else
                BECompra = Nothing
            End If

            Dim lstListaPrecios As New List(Of Producto_BE.ListaPreciosBE)
            ' One ListaPreciosBE is built per row of TBListaPrecios, so the saved price list
            ' mirrors that table row for row.
            For Each row As DataRow In TBListaPrecios.Rows
                Dim BEListaPrecios As New Producto_BE.ListaPreciosBE
                BEListaPrecios.Idlista = row.Item("idlista")
                BEListaPrecios.Idprecio = row.Item("idprecio")
                BEListaPrecios.Precio = row.Item("precio")
                ' Only the discount column is null-guarded, so a DBNull discount becomes 0.0,
                ' while idlista, idprecio and precio are read directly.
                BEListaPrecios.Descuento = IIf(IsDBNull(row.Item("porc_descuento")), 0.0, row.Item("porc_descuento"))
                lstListaPrecios.Add(BEListaPrecios)
            Next
            BE.ListaPrecios = lstListaPrecios
            BE.Idpersona = cboProveedor.Codigo
            BE.Tolerancia_ingreso = txtToleranciaIngreso.EditValue
            BE.codigo_amarre = cboProductoAmarre.Codigo

            ' Under Farmacia an empty price list blocks the save; under other credentials an empty
            ' list is sent as Nothing instead of a zero-length list.
            If CredencialSistema = eCredencial.Farmacia Then
                If BE.ListaPrecios.Count = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un precio para este producto.", "", My.Resources.problema)
                    Return
                End If
            Else
                If BE.ListaPrecios.Count = 0 Then BE.ListaPrecios = Nothing
            End If

            If CredencialSistema = eCredencial.BarCode Then
                ' The duplicate barcode lookup runs for a new product, or when the field had a
                ' previous non-empty value, and only when the new value is not blank.
                If txtCodBarras.OldEditValue <> "" Or _Id_Registro = "" Or _Id_Registro = "-1" Then
                    ' The lookup returns the code of the product already holding this barcode, or
                    ' an empty string when there is none.
                    Dim barcode As String = txtCodBarras.EditValue
                    If Trim(barcode) <> "" Then
                        Dim CodigoRep As String = TelviZo.BusinessLogic.Producto_BL.buscarBarra(txtCodBarras.EditValue)
                        If CodigoRep <> "" Then
                            Me.AlertControl1.Show(Me, "Denegado", "El código de barras esta repetido en el código " & CodigoRep & "", "", My.Resources.problema)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            ' These four steps run before the duplicate-code check and the save, so they run even
            ' when the save is later refused or fails.
            caracteristicas()
            crearCamposRequeridos()
            galeria()
            recetaDetalle()
            ' An empty _Id_Registro or "-1" marks a new product; any other value means the form is
            ' editing an existing one.
            If _Id_Registro = "" Or _Id_Registro = "-1" Then
                ' A count above zero for the typed code means the code is already taken, so the
                ' insert is not attempted.
                If TelviZo.BusinessLogic.Producto_BL.Contar_Registro(txtCodigo.EditValue, 0, 0, 0, 0) > 0 Then
                    AlertControl1.Show(Me, "Error", "El Código de Producto ya existe", "", My.Resources.problema)
                    Exit Sub
                End If
                If TelviZo.BusinessLogic.Producto_BL.Nuevo(Me.BE) Then
                    EnviarProducto()
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Producto: " & txtProducto.EditValue, "Ok", My.Resources.ok)
                    ' After a successful insert the form records the new code as its own
                    ' identifier and as Codigo_padre, and Tag "1" lets the caller see that
                    ' something was saved before the form closes.
                    _Id_Registro = txtCodigo.Text
                    Codigo_padre = txtCodigo.EditValue
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If TelviZo.BusinessLogic.Producto_BL.Actualiza(Me.BE) Then
                    UpdProductoEC()
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Producto: " & txtProducto.EditValue, "Ok", My.Resources.ok)
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Any exception in the save path ends in this generic alert with the exception text as
            ' detail; nothing is rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub crearCamposRequeridos()
        ' Runs the Campo_add_IDGRUPO_PRODUCTOS business-logic routine on every save, before Nuevo
        ' or Actualiza.
        TelviZo.BusinessLogic.Actualizar_BD_BL.Campo_add_IDGRUPO_PRODUCTOS()
    End Sub

    Public Sub Cargar_Linea()
        Try
            ' Line and subline are both cleared so that a line or subline picked under the
            ' previous category cannot survive a category change.
            cbLinea.Properties.DataSource = Nothing
            cbSubLinea.Properties.DataSource = Nothing
            cbLinea.EditValue = Nothing
            cbSubLinea.EditValue = Nothing
            TB_Linea = TelviZo.BusinessLogic.FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
            cbLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Cargar_SubLinea()
        Try
            cbSubLinea.Properties.DataSource = Nothing
            cbSubLinea.EditValue = Nothing

            ' Sublines are filtered by both the current category and the current line.
            TB_SubLinea = TelviZo.BusinessLogic.FamiliaSubLinea_BL.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue)
            cbSubLinea.Properties.DataSource = TB_SubLinea

            ' When the chosen line has no sublines but the category has lines, for example 3 lines
            ' and 0 sublines, Cargar_Codigo runs at the line level.
            If TB_SubLinea.Rows.Count = 0 And TB_Linea.Rows.Count <> 0 Then
                Cargar_Codigo()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Cargar_Grupos()
        Try
            cboGrupo.Properties.DataSource = Nothing
            cboGrupo.EditValue = Nothing
            ' Groups are filtered by category, line and subline together, so all three selections
            ' must be current before this call.
            TBGrupos = Me.BLGrupos.Lista_CB(cbCategoria.EditValue, cbLinea.EditValue, cbSubLinea.EditValue)
            cboGrupo.Properties.DataSource = TBGrupos

            ' Cargar_Codigo runs only when at least one group exists and sublines were loaded;
            ' because And evaluates both sides, TB_SubLinea must already be set or the exception
            ' lands in the Catch below.
            If (TBGrupos.Rows.Count > 0) And (TB_SubLinea.Rows.Count <> 0) Then
                Cargar_Codigo()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
