' Loads the master tables of seasons, brands, stores, categories and lines, each paired with the
' saved replenishment rows for that level, into form fields that the grids use. The form's Load
' event runs Inicio, which runs LLenarGrillas and shows any load error in an alert instead of
' letting it propagate. LLenarGrillas also sets the current keys (season, brand, store, category,
' line) from the loaded rows, then calls MarcarTemporada. Toolbar items call Grabar to save and
' Salir to close.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class MaestroRepo
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs)
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Almacen_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            LLenarGrillas()

        Catch ex As Exception
            ' The exception text is shown as the alert detail. The form stays open with whatever
            ' tables had loaded before the failure.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub LLenarGrillas()
        ' Reset before any table is read, so a reload starts with no pending season.
        iditem_temporada_temp = 0
        'temporadas

        TBTemporadas = ReposicionesLocal_BL.Listar_Todos_Temporadas("codigo_estado='01'")
        ' The added "ok" column is a check-box column. AcceptChanges right after it means the
        ' freshly loaded rows do not count as pending edits.
        TBTemporadas.Columns.Add("ok", GetType(System.Boolean))
        TBTemporadas.AcceptChanges()


        TBRepoTemp = BL.TraerRepoTemporadas()
        TBRepoTemp.Columns.Add("ok", GetType(System.Boolean))
        Dim temp_rowx = TBRepoTemp.AsEnumerable().FirstOrDefault()
        If temp_rowx IsNot Nothing Then
            ' Only the first saved season row picks the current season. With no rows,
            ' iditem_temporada keeps its previous value.
            iditem_temporada = temp_rowx("iditem_temporada")
        End If

        'Marcas
        TBMarcas = Marca_BL.Listar_Todos("codigo_estado='01'")
        TBMarcas.Columns.Add("ok", GetType(System.Boolean))
        ' The third argument is a DataColumn expression, so this column is computed and reads 0 on
        ' every row. The same holds for the other key columns added this way below.
        TBMarcas.Columns.Add("iditem_temporada", GetType(System.Int32), 0)
        TBMarcas.AcceptChanges()

        TBRepoMarcaProd = BL.TraerRepoMarcaProducto(0)
        TBRepoMarcaProd.Columns.Add("ok", GetType(System.Boolean))
        Dim marc_row = TBMarcas.AsEnumerable().FirstOrDefault()
        If marc_row IsNot Nothing Then
            codigo_marca = marc_row("codigo_marca")
        End If

        'Tienda
        TBTienda = ReposicionesLocal_BL.traerTiendasPorMarca(" codigo_estado='01'")
        TBTienda.Columns.Add("ok", GetType(System.Boolean))
        TBTienda.Columns.Add("iditem_temporada", GetType(System.Int32), 0)
        ' Its codigo_marca, the store's brand that the store grid is filtered on, comes with the stores.
        TBTienda.AcceptChanges()

        TBRepoLocal = BL.TraerRepoLocal(0, "")
        TBRepoLocal.Columns.Add("ok", GetType(System.Boolean))
        ' Looks for a saved row matching the current idlocal. When none matches, idlocal is left
        ' unchanged.
        Dim loca_row = TBRepoLocal.AsEnumerable().FirstOrDefault(Function(o) o("idlocal") = idlocal)
        If loca_row IsNot Nothing Then
            idlocal = loca_row("idlocal")
        End If

        'categorias
        TBCategorias = FamiliaCategoria_BL.Lista_Todas_CB("FLAG_CATEGORIA_COMERCIAL='S' ")
        TBCategorias.Columns.Add("ok", GetType(System.Boolean))
        TBCategorias.Columns.Add("iditem_temporada", GetType(System.Int32), 0)
        TBCategorias.Columns.Add("codigo_marca", GetType(System.Int32), 0)
        TBCategorias.Columns.Add("idlocal", GetType(System.Int32), 0)
        TBCategorias.AcceptChanges()

        ' This runs after the store step, so the category rows are fetched for the idlocal
        ' resolved above.
        TBRepoCategorias = BL.TraerRepoCategorias(idlocal, "", 0)
        TBRepoCategorias.Columns.Add("ok", GetType(System.Boolean))

        Dim cate_rowx = TBRepoCategorias.AsEnumerable().FirstOrDefault(Function(o) o("idcategoria") = idcategoria)
        If cate_rowx IsNot Nothing Then
            idcategoria = cate_rowx("idcategoria")
        End If


        'Lineas
        TBLineas = FamiliaLinea_BL.Lista_Todas_Lineas(" and codigo_estado='01'", False)
        TBLineas.Columns.Add("ok", GetType(System.Boolean))
        TBLineas.Columns.Add("safety_stock", GetType(System.Int32))
        TBLineas.Columns.Add("outline_max_linea", GetType(System.Int32))
        TBLineas.Columns.Add("iditem_temporada", GetType(System.Int32), 0)
        TBLineas.Columns.Add("codigo_marca", GetType(System.Int32), 0)
        TBLineas.Columns.Add("idlocal", GetType(System.Int32), 0)
        ' Its idcategoria, the line's category that the line grid is filtered on, comes with the lines.
        TBLineas.AcceptChanges()

        TBRepoLinea = BL.TraerRepoLineas(0, "", 0, 0)
        TBRepoLinea.Columns.Add("ok", GetType(System.Boolean))
        Dim linea_row = TBRepoLinea.AsEnumerable().FirstOrDefault(Function(o) o("idlinea") = idlinea)
        If linea_row IsNot Nothing Then
            idlinea = linea_row("idlinea")
        End If

        ' Called only after every table is filled, so it can work with all of them.
        MarcarTemporada(Me.iditem_temporada)

        ' The brand, store, category and line grids start disabled. The clone button, the
        ' mark-all-lines button and the OUTL and Safe boxes copy their grid's state, so they stay
        ' in step with it.
        gcMarcas.Enabled = False
        gcTienda.Enabled = False
        gcCategorias.Enabled = False
        gcLineas.Enabled = False

        btnClonarTienda.Enabled = gcTienda.Enabled
        btnMarcarTodasLineas.Enabled = gcLineas.Enabled
        txtOUTL.Enabled = gcLineas.Enabled
        txtSafe.Enabled = gcLineas.Enabled
    End Sub

End Class
