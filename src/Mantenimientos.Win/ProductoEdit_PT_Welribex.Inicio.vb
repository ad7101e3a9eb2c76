' Prepares a product edit form. On Load, Inicio builds the columns of the codes table and fills
' the lookup combos. When a record id is set, it copies that product's stored values into the
' editors. When a clone id is set, it copies most values from another product and resets the audit
' id. Setting the category and line editors fires their change handlers, so the cascading line and
' sub-line lists reload while the form loads. ValidaUsuario shows the save button only for users
' with create or modify access in the current mode.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports Google.Apis.Drive.v3
Imports DevExpress.XtraEditors.Repository

Partial Public Class ProductoEdit_PT_Welribex
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property

    ''' <summary>
    ''' When non-empty, Inicio copies fields from this product after any edit-mode loading, so for
    ''' the fields it copies these values replace those of Id_Registro.
    ''' </summary>
    Public Property Idclonar() As String
        Get
            Return _idclonar
        End Get
        Set(ByVal value As String)
            _idclonar = value
        End Set
    End Property

    ''' <summary>
    ''' Empty means create mode; any other value is the product id Inicio loads and selects the
    ''' Modificar check in ValidaUsuario.
    ''' </summary>
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub Man_Parametro_PuntoVenta_Edit_Load(ByVal sender As Object,
                                                   ByVal e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object,
                                   ByVal e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object,
                               ByVal e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object,
                                    ByVal e As ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Drops the old line list before reloading it for the new category, so a line from the
    ''' previous category is not left selectable; this also runs when Inicio assigns the category.
    ''' </summary>
    Private Sub cbCategoria_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbCategoria.EditValueChanged
        cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()
    End Sub

    ''' <summary>
    ''' A line change reloads the sub-line list first and then runs generico.
    ''' </summary>
    Private Sub cbLinea_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbLinea.EditValueChanged
        Cargar_SubLinea()

        generico()

    End Sub


    Private Sub cbSubLinea_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbSubLinea.EditValueChanged
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
        End If
    End Sub

    Public Sub ValidaUsuario()
        ' A non-empty record id means editing, so the Modificar right is checked; otherwise the
        ' Crear right is checked. Without the right, the save button is hidden rather than
        ' disabled.
        Try
            '1. Crear/Editar
            If _Id_Registro <> "" Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.BmProducto, Definiciones.eTipoAcceso.Modificar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.BmProducto, Definiciones.eTipoAcceso.Crear) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            End If
        Catch ex As Exception
            ' On any error, including one from the access lookup, the button keeps its previous
            ' visibility and only the alert is shown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try


            ' DataTable rejects a duplicate column name, so Inicio must run once per form
            ' instance; a second call fails here and ends in the alert.
            TBCodigos.Columns.Add("codigo_padre", GetType(String))

            TBCodigos.Columns.Add("codigo", GetType(String))
            TBCodigos.Columns.Add("descripcion", GetType(String))
            TBCodigos.Columns.Add("color", GetType(String))
            TBCodigos.Columns.Add("talla", GetType(String))
            TBCodigos.Columns.Add("iditem_color", GetType(Integer))
            TBCodigos.Columns.Add("iditem_talla", GetType(Integer))
            TBCodigos.AcceptChanges()

            '1. Carga de data Inicial
            cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB

            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")

            cbCategoria.Properties.DataSource = TB_Categoria
            cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto

            TBMarcas = Marca_BL.Lista_CB(False, False)

            cbMarca.Properties.DataSource = TBMarcas

            ' Edit mode: the stored product and its characteristics are loaded and bound to the
            ' grid.
            If _Id_Registro <> "" Then

                BE = Producto_BL.Obtener(_Id_Registro)
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto(Id_Registro)
                GridControl1.DataSource = TBCaracteristicas
                GridView1.BestFitColumns()
                IdAuditoria = BE.IdAuditoria

                txtPadre.EditValue = BE.Codigo_Producto
                txtProducto.EditValue = BE.Producto
                cbUnidadMedida.EditValue = BE.Codigo_UniMed
                ' Order matters: each assignment fires the handler that loads the next list. For
                ' example, cbLinea only finds BE.Idlinea once the lines of BE.Idcategoria are
                ' loaded, and the same holds for the sub-line.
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

                ' The purchase code comes from a separate lookup, not from BE.
                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)

                txtCodCompra.EditValue = BECompra.Codigo_Compra

                chkPlanificacion.EditValue = BE.Flag_planificacion
                chkMaquinaria.EditValue = BE.Flag_maquinaria

                chkGenerico.EditValue = BE.Flag_Padre

            Else
                ' In create mode the characteristics are fetched with an empty id but are not
                ' bound to GridControl1 here.
                TBCaracteristicas = Producto_BL.traerCaracteristiasPorProducto("")
            End If

            If Idclonar <> "" Then

                ' Copies descriptive fields only; txtPadre, txtCodBarras, txtCodCompra and
                ' chkGenerico are not taken from the source product, and the audit id is reset to
                ' 0 instead of carried over.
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

            ' Runs after all values are set, so credential-specific enabling applies in every
            ' mode.
            personaliza()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub personaliza()

        ' Chakra shows the machinery checkbox; Calrelia, Syrevia, Welribex and Dalribex make the
        ' parent code editable; any other credential leaves the designer state.
        Select Case General.CredencialSistema
            Case General.eCredencial.Chakra
                Me.chkMaquinaria.Visible = True
            Case General.eCredencial.Calrelia
                Me.txtPadre.Enabled = True
            Case General.eCredencial.Syrevia, General.eCredencial.Welribex, General.eCredencial.Dalribex
                Me.txtPadre.Enabled = True
        End Select

    End Sub

End Class
