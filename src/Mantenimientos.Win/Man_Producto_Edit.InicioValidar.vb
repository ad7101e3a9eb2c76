' Edits a product record in a form. On Load, Inicio fills the lookup editors, then either loads an
' existing product with its prices, characteristics, stock, images and recipe, or sets up empty
' grids for a new one. It can then copy selected fields from another product, and it can hide the
' detail tabs. The category, line and subline pickers cascade through their change handlers, and
' each level reloads the list below it. validar runs every input check and returns True when
' saving must be refused.
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.Data.Sql
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Menu
Imports System.EventArgs
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports ColMixin = TelviZo.BusinessEntities.Mixin.ColumnaMixin
Imports System
Imports DevExpress.XtraEditors
Imports System.Data

Partial Public Class Man_Producto_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(value As String)
            _codigo_padre = value
        End Set
    End Property

    ''' <summary>
    ''' Only the exact value "S" makes Inicio hide the detail tabs through SoloPadre(False).
    ''' </summary>
    Public Property Solo_padre() As String
        Get
            Return _solo_padre
        End Get
        Set(value As String)
            _solo_padre = value
        End Set
    End Property

    ''' <summary>
    ''' When this is non-empty, Inicio copies a subset of fields from this product after the normal
    ''' load. Code, barcode, prices and grids are not copied.
    ''' </summary>
    Public Property Idclonar() As String
        Get
            Return _idclonar
        End Get
        Set(value As String)
            _idclonar = value
        End Set
    End Property

    ''' <summary>
    ''' An empty value makes Inicio treat the form as a new product. Any other value is the id it
    ''' loads and uses for the characteristic, stock, image and recipe lookups.
    ''' </summary>
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub Man_Parametro_PuntoVenta_Edit_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
        ' The Tag is reset after Close has already been requested, so the same form instance ends
        ' with an empty Tag.
        Me.Tag = ""
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
        Me.Tag = ""
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick

        Grabar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbCategoria.EditValueChanged
        ' The line list is cleared before it is reloaded, so a line from the previous category
        ' cannot stay selectable under the new one.
        cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()

    End Sub

    Private Sub cbLinea_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbLinea.EditValueChanged
        Cargar_SubLinea()
        ' The product description is rebuilt as line text, a dash and the short name. For example,
        ' line "Camisas" and name "Polo" give "Camisas - Polo". When the name is empty, the
        ' description is left unchanged.
        If txtNombreProducto.EditValue <> "" Then
            txtProducto.EditValue = cbLinea.Text & " - " & txtNombreProducto.EditValue
        End If
        txtProducto.Refresh()
    End Sub

    Private Sub cbSubLinea_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbSubLinea.EditValueChanged
        ' Nothing loads until category, line and subline all have values. Grupos are loaded
        ' instead of the code only when cboGrupo is visible, and within this code personaliza sets
        ' that only for MimeNix.
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
            If cboGrupo.Visible = True Then
                Cargar_Grupos()
            Else
                Cargar_Codigo()
            End If

        End If
    End Sub

    Public Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            ValidaUsuario()
            ' The lookups are bound before any value is assigned, so the values set from the
            ' loaded record can resolve against their lists.
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB()

            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")

            cbCategoria.Properties.DataSource = TB_Categoria


            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)


            gcReceta.DataSource = TBReceta

            TBVigencia = BLCaracteristicas.traerItemsPorCaracteristica(30)
            cbVigencia.Properties.DataSource = TBVigencia
            ' This is the default vigencia item for new products. For existing ones, it is
            ' replaced further down if the product has a characteristic 30 row.
            cbVigencia.EditValue = 1405

            ' personaliza runs before the record is loaded. Defaults it sets, such as unit "01"
            ' and inafecto "S", therefore survive only for new products, because an existing
            ' record overwrites them.
            personaliza()

            TBListaPrecios.Columns.Add("idlista", GetType(Integer))
            TBListaPrecios.Columns.Add("idprecio", GetType(Integer))
            TBListaPrecios.Columns.Add("precio", GetType(Decimal))
            TBListaPrecios.Columns.Add("porc_descuento", GetType(Decimal))
            TBListaPrecios.Columns.Add("lista", GetType(String))
            TBListaPrecios.Columns.Add("tipo_precio", GetType(String))
            TBListaPrecios.AcceptChanges()

            If _Id_Registro <> "" Then
                BE = Producto_BL.Obtener(_Id_Registro)
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto(Id_Registro)
                IdAuditoria = BE.IdAuditoria
                txtCodigo.EditValue = BE.Codigo_Producto

                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                ' The order is category, then line, then subline. Each assignment fires the change
                ' handler that reloads the next list, so setting a child first would lose its
                ' value when the parent's handler clears and reloads the list.
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                cbSubLinea.EditValue = BE.Idsublinea
                chEstado.EditValue = BE.Codigo_Estado

                chInafecto.EditValue = BE.Flag_Inafecto
                chdonacion.EditValue = BE.flag_donacion
                chflag_bolsa.EditValue = BE.flag_icbper
                Chgratuita.EditValue = BE.flag_gratuita
                chPercepcion.EditValue = BE.Flag_Percepcion
                chNoKardex.EditValue = BE.Flag_No_Kardex

                cbTipoProducto.EditValue = BE.Tipo_Producto

                cbMarca.EditValue = BE.Codigo_Marca
                txtCodBarras.EditValue = BE.Codigo_Barras
                txtProducto2.EditValue = BE.Producto2

                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                txtCodCompra.EditValue = BECompra.Codigo_Compra

                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria
                cboGrupo.EditValue = BE.Idgrupo
                chkManejoLotes.EditValue = BE.flag_requiere_lote
                txtPadre.EditValue = BE.Codigo_Padre
                ' Weights are shown with two decimals, so 2.5 becomes "2.50".
                txtPesoBruto.EditValue = Format(BE.peso_bruto, "0.00")
                txtPesoNeto.EditValue = Format(BE.peso_neto, "0.00")
                ' When no separate short name is stored, the full product description is used as
                ' the short name.
                If BE.nombre_producto = "" Then
                    txtNombreProducto.EditValue = BE.Producto
                Else
                    txtNombreProducto.EditValue = BE.nombre_producto
                End If
                txtColeccion.EditValue = BE.Coleccion
                cboProveedor.Codigo = BE.Idpersona
                txtToleranciaIngreso.EditValue = BE.Tolerancia_ingreso
                ' The amarre picker is cleared before its code is set. Its Tabla is read from the
                ' first row only when it is not Nothing, which fills the linked product's text,
                ' price and discount.
                cboProductoAmarre.Limpiar()
                cboProductoAmarre.Codigo = BE.codigo_amarre
                If Not cboProductoAmarre.Tabla Is Nothing Then
                    cboProductoAmarre.popTexto.Text = cboProductoAmarre.Tabla.Rows(0)("producto")
                    txtPVPAmarre.EditValue = cboProductoAmarre.Tabla.Rows(0)("Precio")
                    txtDsctoAmarre.EditValue = cboProductoAmarre.Tabla.Rows(0)("Dscto")
                End If

                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto(Id_Registro)

                TBListaPrecios = ListaPrecio_BL.traerPreciosPorProducto(BE.Codigo_Producto)
                gcPrecios.DataSource = TBListaPrecios
                gvPrecios.BestFitColumns()


                gcCaracteristicas.DataSource = TBCaracteristicas
                gvCaracteristicas.BestFitColumns()

                TBAlmacen = Kardex_BL.buscarStockPorEmpresa(Id_Registro, False)
                gcAlmacen.DataSource = TBAlmacen
                gvAlmacen.BestFitColumns()

                ' A product that has stock rows and is in state "01" gets its unit and state
                ' locked, so they cannot be changed while stock exists.
                If TBAlmacen.Rows.Count > 0 Then
                    If chEstado.EditValue = "01" Then
                        cbUnidadMedida.Properties.ReadOnly = True
                        chEstado.Properties.ReadOnly = True
                    End If
                End If

                TBImagenes = Producto_BL.TraerImagenesPorProducto(Id_Registro)

                TBReceta = Producto_BL.traerReceta(Id_Registro)
                ' The recipe tab is shown only when recipe rows exist. The unit lookup for the
                ' recipe grid is loaded only in that case.
                If Not IsNothing(TBReceta) AndAlso TBReceta.Rows.Count > 0 Then
                    cbUnidad.DataSource = Unidad_Medida_BL.ListaCB()
                    tabReceta.PageVisible = True
                    gcReceta.DataSource = TBReceta
                    gvReceta.BestFitColumns()
                Else
                    tabReceta.PageVisible = False
                End If

                If TBCaracteristicas.Rows.Count <> 0 Then
                    ' If the product already has a characteristic 30 entry, its item replaces the
                    ' default vigencia.
                    Dim temp() As DataRow = TBCaracteristicas.Select("idcaracteristica = 30")
                    If temp.Length <> 0 Then
                        cbVigencia.EditValue = temp(0)("iditem")
                    End If
                End If
            Else
                ' New products still get the grid structures from the same calls, made with an
                ' empty id, so rows can be added in the grids.
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto("")
                TBImagenes = Producto_BL.TraerImagenesPorProducto("")
                TBReceta = Producto_BL.traerReceta("")
                gcCaracteristicas.DataSource = TBCaracteristicas
                gcReceta.DataSource = TBReceta


            End If
            gcImagenes.DataSource = TBImagenes
            gvImagenes.BestFitColumns()

            ' This runs after the load branch, so copied fields overwrite any loaded values.
            ' IdAuditoria is reset to 0 even when an existing record was loaded first.
            If Idclonar <> "" Then
                BE = Producto_BL.Obtener(Idclonar)
                IdAuditoria = 0
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                cbCategoria.EditValue = BE.Idcategoria
                cbLinea.EditValue = BE.Idlinea
                ' Setting category, line and subline in this order again triggers the cascading
                ' reloads for the copied values.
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

            ' Hiding happens last, which overrides the recipe tab visibility chosen during the
            ' load.
            If Solo_padre = "S" Then
                Call SoloPadre(False)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Passing True shows all five pages, including the recipe tab, whether or not recipe rows
    ''' exist.
    ''' </summary>
    Public Sub SoloPadre(ByVal Value As Boolean)
        XtraTabPage2.PageVisible = Value
        XtraTabPage3.PageVisible = Value
        XtraTabPage4.PageVisible = Value
        XtraTabPage5.PageVisible = Value
        tabReceta.PageVisible = Value
    End Sub
    Public Sub personaliza()
        'Función creada para poder hacer modificaciones en el formulario que solo afectan
        'al software destinado a una empresa en específico.

        'Análisis para personalizaciones en Máscara de Producto:

        Select Case General.CredencialSistema
            ' Each credential changes only the controls named in its case. Credentials without a
            ' case leave the designer defaults.
            Case General.eCredencial.SydeRio
                chkMaquinaria.Visible = True
            Case General.eCredencial.CytaTia, General.eCredencial.PellaTia, General.eCredencial.NorsaZa, General.eCredencial.Poderoso, General.eCredencial.RalveNo, General.eCredencial.MibeVo, General.eCredencial.DalvoVik
                txtCodigo.Enabled = True
            Case General.eCredencial.Priletor
                tabPrecios.PageVisible = False
            Case General.eCredencial.MimeNix
                tabPrecios.PageVisible = False
                lblGrupo.Visible = True
                cboGrupo.Visible = True

            Case General.eCredencial.SelleNo, General.eCredencial.MibeRen
                cbUnidadMedida.EditValue = "01"
                chInafecto.EditValue = "S"
            Case General.eCredencial.Dalvobex2
                txtCodigo.Enabled = True
            Case General.eCredencial.BribeTra
                lblPadre.Visible = True
                txtPadre.Visible = True
            Case General.eCredencial.PelnoZo
                lblPesoBruto.Visible = True
                lblPesoNeto.Visible = True
                txtPesoBruto.Visible = True
                txtPesoNeto.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Every check runs even after an earlier one fails, so several alerts can appear together. A
    ''' True result means at least one check failed and the product must not be saved.
    ''' </summary>
    Function validar() As Boolean
        Dim ret As Boolean = False
        ' Val turns the editor value into a number, so an empty or non-numeric value gives 0 and
        ' is rejected. A value such as "12" gives 12 and passes.
        If Val(cbCategoria.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Categoria.", "", My.Resources.problema)
            ret = True
        End If

        If Val(cbLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Linea.", "", My.Resources.problema)
            ret = True
        End If

        If Val(cbSubLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Sublinea.", "", My.Resources.problema)
            ret = True
        End If

        If Val(cbTipoProducto.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir una Línea Contable", "", My.Resources.problema)
            cbTipoProducto.Focus()
            ret = True
        End If
        ' Unit codes are strings. A code such as "01" gives 1 under Val and passes.
        If Val(cbUnidadMedida.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una Unidad de Medida.", "", My.Resources.problema)
            ret = True
        End If

        Dim Producto As String = Convert.ToString(txtProducto.EditValue)
        ' Apostrophes are rejected in the description, the short name and the second description,
        ' and focus moves to the offending field.
        If Producto.Contains("'") Then
            AlertControl1.Show(Me, "Denegado", "Carácter no valido: " & " ' ", "", My.Resources.problema)
            txtProducto.Focus()
            ret = True
        End If
        Dim NombreProducto As String = Convert.ToString(txtNombreProducto.EditValue)
        If NombreProducto.Contains("'") Then
            AlertControl1.Show(Me, "Denegado", "Carácter no valido: " & " ' ", "", My.Resources.problema)
            txtNombreProducto.Focus()
            ret = True
        End If
        Dim Producto2 As String = Convert.ToString(txtProducto2.EditValue)
        If Producto2.Contains("'") Then
            AlertControl1.Show(Me, "Denegado", "Carácter no valido: " & " ' ", "", My.Resources.problema)
            txtProducto2.Focus()
            ret = True
        End If

        Dim registro() As DataRow
        ' The selected category row is looked up in the table loaded by Inicio. If no row matches,
        ' the genero check is skipped.
        registro = TB_Categoria.Select("idcategoria = " & Val(cbCategoria.EditValue))

        ' For categories flagged "S", exactly one GENERO row holding item 1408 blocks saving, and
        ' the characteristics tab at index 3 is selected.
        If registro.Length > 0 AndAlso registro(0)("flag_categoria_comercial") = "S" Then
            Dim reg() As DataRow = TBCaracteristicas.Select("caracteristica='GENERO' And idItem=1408")
            If reg.Length = 1 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Genero Valido.", "", My.Resources.problema)
                XtratabControl1.SelectedTabPageIndex = 3
                ret = True
            End If
        End If


        ' Exactly one CONSIGNACION row with item 917 requires a supplier. A supplier code of "0"
        ' blocks saving and selects the tab at index 2.
        Dim registros() As DataRow = TBCaracteristicas.Select("item='CONSIGNACION' And idItem=917")
        If registros.Length = 1 Then
            If cboProveedor.Codigo = "0" Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Proveedor ya que es de TIPO CONSIGNACIÓN.", "", My.Resources.problema)
                XtratabControl1.SelectedTabPageIndex = 2
                ret = True
            End If
        End If

        Return ret

    End Function
End Class
