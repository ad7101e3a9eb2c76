' Prepares the promotion edit form by loading lookup lists and, for an existing promotion, its
' saved lists, then binding each DataTable to its grid. inicio builds every table, adds the
' check-box column "ACTIVO" and the other columns the grids need, and seeds their values before
' binding. ObtenerItems and ObtenerFormaPago are helpers that inicio calls for the season,
' purchase-type and payment-method lists. Row data comes from TelviZo business-logic classes, and
' the form's BL and BE fields hold the promotion being edited. Any exception stops the load and
' raises an alert, so grids after the failing step stay unbound.
Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Filtros

    Public Sub inicio()
        Try
            ' isInicio is True for the whole load and is reset only after the last step succeeds.
            isInicio = True
            Dim bl_tpp = New TelviZo.BusinessLogic.TipoPromocion_BL
            ' These two tables come from ObtenerItems, which already includes ACTIVO, so no column
            ' is added here.
            TBTemporadas = ObtenerItems("TEMPORADAS")
            TBTipoProducto = ObtenerItems("TIPO COMPRA")
            TBListaSucursales = TelviZo.BusinessLogic.Sucursal_BL.traerTodos2()
            ' Every row starts unchecked, because a new column holds DBNull until it is set.
            TBListaSucursales.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBListaSucursales.Rows
                item_row("ACTIVO") = False
            Next

            ' ESTADO turns codigo_estado into a Boolean: "01" gives True, and any other value
            ' gives False.
            TBCategorias = TelviZo.BusinessLogic.FamiliaCategoria_BL.Lista_Todas_CB("")
            TBCategorias.Columns.Add("ACTIVO", GetType(Boolean))
            TBCategorias.Columns.Add("ESTADO", GetType(Boolean))
            For Each item_row As DataRow In TBCategorias.Rows
                If item_row("codigo_estado").ToString = "01" Then
                    item_row("ESTADO") = True
                Else
                    item_row("ESTADO") = False
                End If
                item_row("ACTIVO") = False
            Next

            ' This is a second, separate fetch rather than a shared table, so ticking a category
            ' in gcCategoria2 does not tick it in gcCategoria.
            TBCategorias2 = TelviZo.BusinessLogic.FamiliaCategoria_BL.Lista_Todas_CB("")
            TBCategorias2.Columns.Add("ACTIVO", GetType(Boolean))
            TBCategorias2.Columns.Add("ESTADO", GetType(Boolean))
            For Each item_row As DataRow In TBCategorias2.Rows
                If item_row("codigo_estado").ToString = "01" Then
                    item_row("ESTADO") = True
                Else
                    item_row("ESTADO") = False
                End If
                item_row("ACTIVO") = False
            Next

            TBLineas = TelviZo.BusinessLogic.FamiliaLinea_BL.Lista_Todas_CB("", False)
            TBLineas.Columns.Add("ACTIVO", GetType(Boolean))
            TBLineas.Columns.Add("ESTADO", GetType(Boolean))
            ' DESCUENTO is not set in the loop below, so it starts as DBNull for every line.
            TBLineas.Columns.Add("DESCUENTO", GetType(Integer))
            For Each item_row As DataRow In TBLineas.Rows
                If item_row("codigo_estado").ToString = "01" Then
                    item_row("ESTADO") = True
                Else
                    item_row("ESTADO") = False
                End If
                item_row("ACTIVO") = False
            Next

            ' This is an independent copy for gcLinea2 and adds PRECIO_OFERTA, which also starts
            ' as DBNull.
            TBLineas2 = TelviZo.BusinessLogic.FamiliaLinea_BL.Lista_Todas_CB("", False)
            TBLineas2.Columns.Add("ACTIVO", GetType(Boolean))
            TBLineas2.Columns.Add("ESTADO", GetType(Boolean))
            TBLineas2.Columns.Add("DESCUENTO", GetType(Integer))
            TBLineas2.Columns.Add("PRECIO_OFERTA", GetType(Decimal))
            For Each item_row As DataRow In TBLineas2.Rows
                If item_row("codigo_estado").ToString = "01" Then
                    item_row("ESTADO") = True
                Else
                    item_row("ESTADO") = False
                End If
                item_row("ACTIVO") = False
            Next

            TBListaMarcas = TelviZo.BusinessLogic.Marca_BL.Lista_CB(False, False)
            TBListaMarcas.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBListaMarcas.Rows
                item_row("ACTIVO") = False
            Next
            ' ObtenerFormaPago adds ACTIVO but leaves it empty, so this loop fills it.
            TBListaFormaPago = ObtenerFormaPago()
            For Each item_row As DataRow In TBListaFormaPago.Rows
                item_row("ACTIVO") = False
            Next

            ' An Id of 0 means a new promotion: every list loader gets 0, the state defaults to
            ' "01", and the generic voucher code box is disabled.
            If Id = 0 Then
                chkActivo.EditValue = "01"
                TBDNI = BL.TraerDNI(0)
                TBConvenios = BL.TraerConvenios(0)
                TBProductos = BL.TraerProductos(0)
                TBProductos22 = BL.TraerProductos2(0)
                TBProductosLN = BL.TraerProductosListaNegra(0)
                TBCombo = BL.TraerCombo(0)
                TBGrupo = BL.TraerGrupo(0)
                dtTipoPromocion = bl_tpp.TipoPromocion(0)
                txtCodigoValeGenerico.Enabled = False
            Else
                ' BE must be loaded first, because the promotion-type lookup below reads
                ' BE.IDTIPO_PROMOCION and FillForm fills the controls from it.
                BE = BL.TraerPorID(Id)
                TBDNI = BL.TraerDNI(Id)
                TBConvenios = BL.TraerConvenios(Id)
                TBProductos = BL.TraerProductos(Id)
                TBProductos22 = BL.TraerProductos2(Id)
                TBProductosLN = BL.TraerProductosListaNegra(Id)
                TBCombo = BL.TraerCombo(Id)
                TBGrupo = BL.TraerGrupo(Id)
                dtTipoPromocion = bl_tpp.TipoPromocion(BE.IDTIPO_PROMOCION)
                FillForm()
                ' The state is set after FillForm, so this is the value the check control ends
                ' with.
                chkActivo.EditValue = BE.CODIGO_ESTADO
            End If
            ' The data source is bound before the test below, because GetDisplayText needs it to
            ' turn EditValue into a caption.
            cbTipoPromocion.Properties.DataSource = dtTipoPromocion
            ' InStr returns the 1-based position of the text, or 0 when it is absent. For example,
            ' a caption of "Descuento Diferencial por linea" gives 1, which unlocks editing of the
            ' two discount columns.
            If InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Diferencial") > 0 Then
                GridColumn24.OptionsColumn.AllowEdit = True
                GridColumn25.OptionsColumn.AllowEdit = True
            Else
                GridColumn24.OptionsColumn.AllowEdit = False
                GridColumn25.OptionsColumn.AllowEdit = False
            End If
            ' These columns are added after the branch because the tables come from either branch.
            ' If a returned table already had ACTIVO, Add would throw and the Catch would end the
            ' load.
            TBDNI.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBDNI.Rows
                item_row("ACTIVO") = False
            Next
            TBConvenios.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBConvenios.Rows
                item_row("ACTIVO") = False
            Next
            TBProductos.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBProductos.Rows
                item_row("ACTIVO") = False
            Next
            TBProductos22.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBProductos22.Rows
                item_row("ACTIVO") = False
            Next
            TBProductosLN.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBProductosLN.Rows
                item_row("ACTIVO") = False
            Next
            TBCombo.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBCombo.Rows
                item_row("ACTIVO") = False
            Next
            TBGrupo.Columns.Add("ACTIVO", GetType(Boolean))
            For Each item_row As DataRow In TBGrupo.Rows
                item_row("ACTIVO") = False
            Next
            ' Binding happens only after every column has been added, so each grid sees the full
            ' column set.
            gcTemporadas.DataSource = TBTemporadas
            gcTipoProducto.DataSource = TBTipoProducto
            gcFormaPago.DataSource = TBListaFormaPago

            gcSucursal.DataSource = TBListaSucursales
            gcCategoria.DataSource = TBCategorias
            gcLinea.DataSource = TBLineas
            gcCategoria2.DataSource = TBCategorias2
            gcLinea2.DataSource = TBLineas2

            gcDNI.DataSource = TBDNI
            gcConvenios.DataSource = TBConvenios
            gcListaMarcas.DataSource = TBListaMarcas
            gcListaProductos.DataSource = TBProductos
            gcListaProductos2.DataSource = TBProductos22
            gcListaNegraProductos.DataSource = TBProductosLN
            gcCombos.DataSource = TBCombo
            gcGrupo.DataSource = TBGrupo

            ' Best-fit runs after binding, because the views have no columns to size until a data
            ' source is set.
            gvTemporadas.BestFitColumns()
            gvTipoProducto.BestFitColumns()

            gvSucursal.BestFitColumns()
            gvCategoria.BestFitColumns()
            gvLinea.BestFitColumns()
            gvCategoria2.BestFitColumns()
            gvLinea2.BestFitColumns()

            gvDNI.BestFitColumns()
            gvListaMarcas.BestFitColumns()
            gvListaProductos.BestFitColumns()
            gvListaProductos2.BestFitColumns()
            gvCombos.BestFitColumns()
            ' The form always opens on the general tab with the cursor in the description box.
            XtraTabControl1.SelectedTabPage = pageGeneral
            txtDescripcion.Focus()
            isInicio = False
        Catch ex As Exception
            ' The alert shows the generic support text together with ex.Message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Returns a table with the columns ACTIVO, IDITEM and ITEM that lists the items of the
    ''' characteristic found by identificador.
    ''' </summary>
    Private Function ObtenerItems(ByVal identificador As String) As DataTable
        Dim caracteristicas_bl As TelviZo.BusinessLogic.Caracteristicas_BL = New TelviZo.BusinessLogic.Caracteristicas_BL
        Dim item As DataTable = New DataTable
        item.Columns.Add("ACTIVO", GetType(Boolean))
        item.Columns.Add("IDITEM", GetType(Integer))
        item.Columns.Add("ITEM", GetType(String))
        ' FirstOrDefault yields Nothing when no characteristic matches, and the table is then
        ' returned with its columns but no rows.
        Dim caracteristica As DataRow = caracteristicas_bl.traerCaracteristicaPorIdentificador(identificador).AsEnumerable.FirstOrDefault
        If Not IsNothing(caracteristica) Then
            For Each row_item As DataRow In caracteristicas_bl.traerItemsPorCaracteristica(CInt(caracteristica("IDCARACTERISTICA"))).Rows
                ' Only items with codigo_estado "01" are copied, each one unchecked. An item with
                ' any other state is dropped from the list.
                If row_item("codigo_estado").ToString = "01" Then item.Rows.Add(False, row_item("IDITEM"), row_item("ITEM"))
            Next
        End If
        Return item
    End Function

    ''' <summary>
    ''' Returns the payment methods with an added, empty ACTIVO column, which the caller then sets
    ''' to False.
    ''' </summary>
    Private Function ObtenerFormaPago() As DataTable
        Dim lista_formaPago As TelviZo.BusinessLogic.FormaPagoComercial_BL = New TelviZo.BusinessLogic.FormaPagoComercial_BL
        Dim lista As DataTable = New DataTable
        lista = lista_formaPago.ObtenerFormaPagos()
        lista.Columns.Add("ACTIVO", GetType(Boolean))
        Return lista
    End Function
End Class
