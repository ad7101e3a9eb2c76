' Sets up the fabric-product edit form. On load, Inicio fills the lookup combos, keeps only the
' TELAS and HILADO categories and builds the colour grid. When an id is given, it also copies a
' stored product into the editors. Idclonar and Id_Registro must be set before the form loads,
' because Inicio reads them only at that point. The category, line and sub-line combos cascade
' through their change handlers, and once all three are chosen Cargar_Codigo runs. The save button
' hands off to Grabar.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Math

Partial Public Class ProductoTelasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Private Shared Sub cboProducto_ActualizadoExtracted()
        Dim cateBE As New Producto_BE

    End Sub

    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property

    Public Property Idclonar() As String
        Get
            Return _idclonar
        End Get
        Set(ByVal value As String)
            _idclonar = value
        End Set
    End Property

    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub Man_Parametro_PuntoVenta_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Clearing the line source and its table before reloading keeps a line from the previous
    ''' category from staying selectable.
    ''' </summary>
    Private Sub cbCategoria_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Me.cbLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()


    End Sub

    Private Sub cbLinea_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLinea.EditValueChanged
        Cargar_SubLinea()
    End Sub

    Private Sub cbSubLinea_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSubLinea.EditValueChanged
        ' Cargar_Codigo runs only once all three levels of the category tree have a value, so
        ' partial choices during the cascade do nothing.
        If cbCategoria.EditValue <> Nothing And cbLinea.EditValue <> Nothing And cbSubLinea.EditValue <> Nothing Then
            Cargar_Codigo()
        End If
    End Sub

    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Inicio()
        Try
            ' Columns are added once per form, from the Load handler, before anything writes to
            ' TBCodigos.
            TBCodigos.Columns.Add("generico", GetType(String))
            TBCodigos.Columns.Add("codigo", GetType(String))
            TBCodigos.Columns.Add("descripcion", GetType(String))
            TBCodigos.Columns.Add("color", GetType(String))
            TBCodigos.Columns.Add("print", GetType(String))
            TBCodigos.Columns.Add("iditem_color", GetType(Int32))
            TBCodigos.AcceptChanges()

            ValidaUsuario()

            Me.cbUnidadMedida.Properties.DataSource = Unidad_Medida_BL.ListaCB

            TB_Categoria = FamiliaCategoria_BL.Lista_CB("")
            TBVigencia = BLCaracteristicas.traerItemsPorCaracteristica(30)
            ' Select returns an array, so rows can be removed from TB_Categoria while looping over
            ' it. Every category except TELAS and HILADO is dropped.
            For Each dr_cat As DataRow In TB_Categoria.Select("categoria not in ('TELAS','HILADO') ")
                TB_Categoria.Rows.Remove(dr_cat)
            Next
            TB_Categoria.AcceptChanges()

            ' The colour characteristic code must be set here, because cargarColores reads it a
            ' few lines below.
            cboCaracteristicasColorTelas.Codigo = 9
            Me.cbCategoria.Properties.DataSource = TB_Categoria
            Me.cbVigencia.Properties.DataSource = TBVigencia
            Me.cbTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto
            Me.cboTipoProducto.Properties.DataSource = Producto_BL.Lista_CB_Tipo_Producto()

            TBMarcas = Marca_BL.Lista_CB(False, False)
            Me.cbMarca.Properties.DataSource = TBMarcas

            ' The default vigencia is assigned after its data source, so the combo can resolve the
            ' value to a row.
            Me.cbVigencia.EditValue = 1405
            cargarColores()


            ' Edit mode: with an id supplied, the stored product and its purchase code fill the
            ' editors. Category, then line, then sub-line are assigned in that order so each
            ' change handler reloads the next list before its value is set.
            If _Id_Registro <> "" Then

                BE = Producto_BL.Obtener(_Id_Registro)
                Me.IdAuditoria = BE.IdAuditoria

                Me.txtCodigo.EditValue = BE.Codigo_Producto
                Me.txtProducto.EditValue = BE.Producto
                Me.cbUnidadMedida.EditValue = BE.Codigo_UniMed

                Me.cbCategoria.EditValue = BE.Idcategoria
                Me.cbLinea.EditValue = BE.Idlinea
                Me.cbSubLinea.EditValue = BE.Idsublinea

                Me.chEstado.EditValue = BE.Codigo_Estado
                Me.chInafecto.EditValue = BE.Flag_Inafecto
                Me.cbMarca.EditValue = BE.Codigo_Marca
                Me.chPercepcion.EditValue = BE.Flag_Percepcion
                Me.chNoKardex.EditValue = BE.Flag_No_Kardex
                Me.cbTipoProducto.EditValue = BE.Tipo_Producto
                Me.cboTipoProducto.EditValue = BE.Tipo_Producto
                Me.txtCodBarras.EditValue = BE.Codigo_Barras
                Me.txtProducto2.EditValue = BE.Producto2

                BECompra = Producto_BL.Obtener_Compra(_Id_Registro)
                Me.txtCodCompra.EditValue = BECompra.Codigo_Compra
                Me.chkPlanificacion.EditValue = BE.Flag_planificacion
                Me.chkMaquinaria.EditValue = BE.Flag_maquinaria
            End If

            ' Clone mode copies the descriptive fields of another product but leaves out the
            ' product code, barcode and purchase code. IdAuditoria is reset to 0. If an edit id is
            ' also set, these values overwrite the ones loaded above.
            If Idclonar <> "" Then
                BE = Producto_BL.Obtener(Idclonar)
                Me.IdAuditoria = 0
                Me.txtProducto.EditValue = BE.Producto
                Me.cbUnidadMedida.EditValue = BE.Codigo_UniMed

                Me.cbCategoria.EditValue = BE.Idcategoria
                Me.cbLinea.EditValue = BE.Idlinea
                Me.cbSubLinea.EditValue = BE.Idsublinea

                Me.chEstado.EditValue = BE.Codigo_Estado
                Me.chInafecto.EditValue = BE.Flag_Inafecto
                Me.chPercepcion.EditValue = BE.Flag_Percepcion
                Me.chNoKardex.EditValue = BE.Flag_No_Kardex
                Me.cbTipoProducto.EditValue = BE.Tipo_Producto
                Me.cboTipoProducto.EditValue = BE.Tipo_Producto
                Me.cbMarca.EditValue = BE.Codigo_Marca
                Me.txtProducto2.EditValue = BE.Producto2

                Me.chkPlanificacion.EditValue = BE.Flag_planificacion
                Me.chkMaquinaria.EditValue = BE.Flag_maquinaria
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    Sub cargarColores()
        ' The colour list comes from the characteristic code held by cboCaracteristicasColorTelas.
        ' The three columns added afterwards exist only in this form's copy of the table.
        TBColores = BLCaracteristicas.traerItemsPorCaracteristica(Val(cboCaracteristicasColorTelas.Codigo))

        TBColores.Columns.Add("print", GetType(Boolean))
        TBColores.Columns.Add("prov", GetType(String))
        ' hijo: a colour the fabric picked in Producto already has as a child; it shows ticked and makes no new code.
        TBColores.Columns.Add("hijo", GetType(Boolean))
        TBColores.AcceptChanges()
        ' Children are looked up for whatever product cboProducto holds when the colours are
        ' loaded.
        Dim hijos As DataTable = Producto_BL.traerItemsDeHijos(cboProducto.Codigo)

        ' Fill the added columns so the grid shows empty text instead of DBNull.
        For Each tabla As DataRow In TBColores.Rows
            tabla("prov") = ""
            tabla("print") = False
            ' Each colour is matched on iditem. For example, a colour with iditem 12 gets hijo and
            ' ok set to True when the children table has a row with iditem 12, and False
            ' otherwise.
            tabla("hijo") = hijos.Select("iditem = " & tabla("iditem")).Length > 0
            tabla("ok") = tabla("hijo")

        Next
        ' Accepting the filled values makes the grid start with no pending row changes, so only
        ' the user's later edits show as modified.
        TBColores.AcceptChanges()
        Me.GridControl1.DataSource = TBColores
        Me.GridView1.BestFitColumns()

    End Sub


End Class
