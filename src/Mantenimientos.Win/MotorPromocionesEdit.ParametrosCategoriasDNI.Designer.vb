Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'GridColumn63
        '
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 1
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "codigo_forma_pagoventa"
        Me.GridColumn64.CustomizationCaption = "codigo_forma_pagoventa"
        Me.GridColumn64.Name = "GridColumn64"
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        Me.RepositoryItemCheckEdit5.ReadOnly = True
        '
        'lblcodigo
        '
        Me.lblcodigo.Location = New System.Drawing.Point(811, 41)
        Me.lblcodigo.Name = "lblcodigo"
        Me.lblcodigo.Size = New System.Drawing.Size(40, 13)
        Me.lblcodigo.TabIndex = 77
        Me.lblcodigo.Text = "Código :"
        '
        'txtCodigoValeGenerico
        '
        Me.txtCodigoValeGenerico.Location = New System.Drawing.Point(857, 37)
        Me.txtCodigoValeGenerico.MenuManager = Me.BarManager1
        Me.txtCodigoValeGenerico.Name = "txtCodigoValeGenerico"
        Me.txtCodigoValeGenerico.Properties.MaxLength = 10
        Me.txtCodigoValeGenerico.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigoValeGenerico.TabIndex = 63
        '
        'chkFlagValeAutomatico
        '
        Me.chkFlagValeAutomatico.EditValue = "N"
        Me.chkFlagValeAutomatico.Location = New System.Drawing.Point(811, 61)
        Me.chkFlagValeAutomatico.MenuManager = Me.BarManager1
        Me.chkFlagValeAutomatico.Name = "chkFlagValeAutomatico"
        Me.chkFlagValeAutomatico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagValeAutomatico.Properties.Appearance.Options.UseFont = True
        Me.chkFlagValeAutomatico.Properties.Caption = "Vale Automático"
        Me.chkFlagValeAutomatico.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagValeAutomatico.Properties.ValueChecked = "S"
        Me.chkFlagValeAutomatico.Properties.ValueUnchecked = "N"
        Me.chkFlagValeAutomatico.Size = New System.Drawing.Size(146, 22)
        Me.chkFlagValeAutomatico.TabIndex = 64
        Me.chkFlagValeAutomatico.Tag = ""
        '
        'chkFlagValeGenerico
        '
        Me.chkFlagValeGenerico.EditValue = "N"
        Me.chkFlagValeGenerico.Location = New System.Drawing.Point(811, 13)
        Me.chkFlagValeGenerico.MenuManager = Me.BarManager1
        Me.chkFlagValeGenerico.Name = "chkFlagValeGenerico"
        Me.chkFlagValeGenerico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagValeGenerico.Properties.Appearance.Options.UseFont = True
        Me.chkFlagValeGenerico.Properties.Caption = "Vale Generico"
        Me.chkFlagValeGenerico.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagValeGenerico.Properties.ValueChecked = "S"
        Me.chkFlagValeGenerico.Properties.ValueUnchecked = "N"
        Me.chkFlagValeGenerico.Size = New System.Drawing.Size(146, 22)
        Me.chkFlagValeGenerico.TabIndex = 62
        Me.chkFlagValeGenerico.Tag = ""
        '
        'chkFlagGrupo
        '
        Me.chkFlagGrupo.EditValue = "N"
        Me.chkFlagGrupo.Location = New System.Drawing.Point(297, 61)
        Me.chkFlagGrupo.MenuManager = Me.BarManager1
        Me.chkFlagGrupo.Name = "chkFlagGrupo"
        Me.chkFlagGrupo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagGrupo.Properties.Appearance.Options.UseFont = True
        Me.chkFlagGrupo.Properties.Caption = "Grupo"
        Me.chkFlagGrupo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagGrupo.Properties.ValueChecked = "S"
        Me.chkFlagGrupo.Properties.ValueUnchecked = "N"
        Me.chkFlagGrupo.Size = New System.Drawing.Size(66, 22)
        Me.chkFlagGrupo.TabIndex = 53
        Me.chkFlagGrupo.Tag = ""
        '
        'chkFlagProductoGratis
        '
        Me.chkFlagProductoGratis.EditValue = "N"
        Me.chkFlagProductoGratis.Location = New System.Drawing.Point(666, 63)
        Me.chkFlagProductoGratis.MenuManager = Me.BarManager1
        Me.chkFlagProductoGratis.Name = "chkFlagProductoGratis"
        Me.chkFlagProductoGratis.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagProductoGratis.Properties.Appearance.Options.UseFont = True
        Me.chkFlagProductoGratis.Properties.Caption = "Gratis"
        Me.chkFlagProductoGratis.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagProductoGratis.Properties.ValueChecked = "S"
        Me.chkFlagProductoGratis.Properties.ValueUnchecked = "N"
        Me.chkFlagProductoGratis.Size = New System.Drawing.Size(110, 22)
        Me.chkFlagProductoGratis.TabIndex = 61
        Me.chkFlagProductoGratis.Tag = ""
        Me.chkFlagProductoGratis.Visible = False
        '
        'chkListaProductos2
        '
        Me.chkListaProductos2.EditValue = "N"
        Me.chkListaProductos2.Location = New System.Drawing.Point(403, 63)
        Me.chkListaProductos2.MenuManager = Me.BarManager1
        Me.chkListaProductos2.Name = "chkListaProductos2"
        Me.chkListaProductos2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkListaProductos2.Properties.Appearance.Options.UseFont = True
        Me.chkListaProductos2.Properties.Caption = "Lista de Productos 2"
        Me.chkListaProductos2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkListaProductos2.Properties.ValueChecked = "S"
        Me.chkListaProductos2.Properties.ValueUnchecked = "N"
        Me.chkListaProductos2.Size = New System.Drawing.Size(142, 22)
        Me.chkListaProductos2.TabIndex = 58
        Me.chkListaProductos2.Tag = ""
        Me.chkListaProductos2.Visible = False
        '
        'chkFlagCategorias2
        '
        Me.chkFlagCategorias2.EditValue = "N"
        Me.chkFlagCategorias2.Location = New System.Drawing.Point(665, 38)
        Me.chkFlagCategorias2.MenuManager = Me.BarManager1
        Me.chkFlagCategorias2.Name = "chkFlagCategorias2"
        Me.chkFlagCategorias2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagCategorias2.Properties.Appearance.Options.UseFont = True
        Me.chkFlagCategorias2.Properties.Caption = "Categoría Linea 2"
        Me.chkFlagCategorias2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagCategorias2.Properties.ValueChecked = "S"
        Me.chkFlagCategorias2.Properties.ValueUnchecked = "N"
        Me.chkFlagCategorias2.Size = New System.Drawing.Size(142, 22)
        Me.chkFlagCategorias2.TabIndex = 60
        Me.chkFlagCategorias2.Tag = ""
        Me.chkFlagCategorias2.Visible = False
        '
        'chkFlag2doProducto
        '
        Me.chkFlag2doProducto.EditValue = "N"
        Me.chkFlag2doProducto.Location = New System.Drawing.Point(403, 13)
        Me.chkFlag2doProducto.MenuManager = Me.BarManager1
        Me.chkFlag2doProducto.Name = "chkFlag2doProducto"
        Me.chkFlag2doProducto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlag2doProducto.Properties.Appearance.Options.UseFont = True
        Me.chkFlag2doProducto.Properties.Caption = "2do Producto"
        Me.chkFlag2doProducto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag2doProducto.Properties.ValueChecked = "S"
        Me.chkFlag2doProducto.Properties.ValueUnchecked = "N"
        Me.chkFlag2doProducto.Size = New System.Drawing.Size(110, 22)
        Me.chkFlag2doProducto.TabIndex = 51
        Me.chkFlag2doProducto.Tag = ""
        Me.chkFlag2doProducto.Visible = False
        '
        'chkFlagManual
        '
        Me.chkFlagManual.EditValue = "N"
        Me.chkFlagManual.Location = New System.Drawing.Point(403, 38)
        Me.chkFlagManual.MenuManager = Me.BarManager1
        Me.chkFlagManual.Name = "chkFlagManual"
        Me.chkFlagManual.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagManual.Properties.Appearance.Options.UseFont = True
        Me.chkFlagManual.Properties.Caption = "Manual"
        Me.chkFlagManual.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagManual.Properties.ValueChecked = "S"
        Me.chkFlagManual.Properties.ValueUnchecked = "N"
        Me.chkFlagManual.Size = New System.Drawing.Size(110, 22)
        Me.chkFlagManual.TabIndex = 52
        Me.chkFlagManual.Tag = ""
        '
        'chkFlagCombos
        '
        Me.chkFlagCombos.EditValue = "N"
        Me.chkFlagCombos.Location = New System.Drawing.Point(297, 13)
        Me.chkFlagCombos.MenuManager = Me.BarManager1
        Me.chkFlagCombos.Name = "chkFlagCombos"
        Me.chkFlagCombos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagCombos.Properties.Appearance.Options.UseFont = True
        Me.chkFlagCombos.Properties.Caption = "Combos"
        Me.chkFlagCombos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagCombos.Properties.ValueChecked = "S"
        Me.chkFlagCombos.Properties.ValueUnchecked = "N"
        Me.chkFlagCombos.Size = New System.Drawing.Size(110, 22)
        Me.chkFlagCombos.TabIndex = 47
        Me.chkFlagCombos.Tag = ""
        '
        'chkFlagListaPrecio
        '
        Me.chkFlagListaPrecio.EditValue = "N"
        Me.chkFlagListaPrecio.Location = New System.Drawing.Point(519, 13)
        Me.chkFlagListaPrecio.MenuManager = Me.BarManager1
        Me.chkFlagListaPrecio.Name = "chkFlagListaPrecio"
        Me.chkFlagListaPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagListaPrecio.Properties.Appearance.Options.UseFont = True
        Me.chkFlagListaPrecio.Properties.Caption = "Lista Precio"
        Me.chkFlagListaPrecio.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagListaPrecio.Properties.ValueChecked = "L"
        Me.chkFlagListaPrecio.Properties.ValueUnchecked = "N"
        Me.chkFlagListaPrecio.Size = New System.Drawing.Size(110, 22)
        Me.chkFlagListaPrecio.TabIndex = 56
        Me.chkFlagListaPrecio.Tag = ""
        Me.chkFlagListaPrecio.Visible = False
        '
        'chkFlagPrecioOferta
        '
        Me.chkFlagPrecioOferta.EditValue = "N"
        Me.chkFlagPrecioOferta.Location = New System.Drawing.Point(519, 38)
        Me.chkFlagPrecioOferta.MenuManager = Me.BarManager1
        Me.chkFlagPrecioOferta.Name = "chkFlagPrecioOferta"
        Me.chkFlagPrecioOferta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagPrecioOferta.Properties.Appearance.Options.UseFont = True
        Me.chkFlagPrecioOferta.Properties.Caption = "Precio Oferta"
        Me.chkFlagPrecioOferta.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagPrecioOferta.Properties.ValueChecked = "O"
        Me.chkFlagPrecioOferta.Properties.ValueUnchecked = "N"
        Me.chkFlagPrecioOferta.Size = New System.Drawing.Size(110, 22)
        Me.chkFlagPrecioOferta.TabIndex = 57
        Me.chkFlagPrecioOferta.Tag = ""
        Me.chkFlagPrecioOferta.Visible = False
        '
        'chkFlagGlobal
        '
        Me.chkFlagGlobal.EditValue = "N"
        Me.chkFlagGlobal.Location = New System.Drawing.Point(665, 13)
        Me.chkFlagGlobal.MenuManager = Me.BarManager1
        Me.chkFlagGlobal.Name = "chkFlagGlobal"
        Me.chkFlagGlobal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagGlobal.Properties.Appearance.Options.UseFont = True
        Me.chkFlagGlobal.Properties.Caption = "Global"
        Me.chkFlagGlobal.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagGlobal.Properties.ValueChecked = "S"
        Me.chkFlagGlobal.Properties.ValueUnchecked = "N"
        Me.chkFlagGlobal.Size = New System.Drawing.Size(66, 22)
        Me.chkFlagGlobal.TabIndex = 59
        Me.chkFlagGlobal.Tag = ""
        '
        'rbBlancaTipoCompra
        '
        Me.rbBlancaTipoCompra.AutoSize = True
        Me.rbBlancaTipoCompra.Enabled = False
        Me.rbBlancaTipoCompra.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBlancaTipoCompra.Location = New System.Drawing.Point(395, 88)
        Me.rbBlancaTipoCompra.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbBlancaTipoCompra.Name = "rbBlancaTipoCompra"
        Me.rbBlancaTipoCompra.Size = New System.Drawing.Size(59, 18)
        Me.rbBlancaTipoCompra.TabIndex = 54
        Me.rbBlancaTipoCompra.TabStop = True
        Me.rbBlancaTipoCompra.Text = "Blanca"
        Me.rbBlancaTipoCompra.UseVisualStyleBackColor = True
        '
        'rbNegraTipoCompra
        '
        Me.rbNegraTipoCompra.AutoSize = True
        Me.rbNegraTipoCompra.Enabled = False
        Me.rbNegraTipoCompra.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNegraTipoCompra.Location = New System.Drawing.Point(455, 89)
        Me.rbNegraTipoCompra.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbNegraTipoCompra.Name = "rbNegraTipoCompra"
        Me.rbNegraTipoCompra.Size = New System.Drawing.Size(57, 18)
        Me.rbNegraTipoCompra.TabIndex = 55
        Me.rbNegraTipoCompra.TabStop = True
        Me.rbNegraTipoCompra.Text = "Negra"
        Me.rbNegraTipoCompra.UseVisualStyleBackColor = True
        '
        'chkFlagConvenios
        '
        Me.chkFlagConvenios.EditValue = "N"
        Me.chkFlagConvenios.Location = New System.Drawing.Point(558, 89)
        Me.chkFlagConvenios.MenuManager = Me.BarManager1
        Me.chkFlagConvenios.Name = "chkFlagConvenios"
        Me.chkFlagConvenios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagConvenios.Properties.Appearance.Options.UseFont = True
        Me.chkFlagConvenios.Properties.Caption = "Convenios"
        Me.chkFlagConvenios.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagConvenios.Properties.ValueChecked = "S"
        Me.chkFlagConvenios.Properties.ValueUnchecked = "N"
        Me.chkFlagConvenios.Size = New System.Drawing.Size(103, 22)
        Me.chkFlagConvenios.TabIndex = 49
        Me.chkFlagConvenios.Tag = ""
        '
        'rbBlanca
        '
        Me.rbBlanca.AutoSize = True
        Me.rbBlanca.Enabled = False
        Me.rbBlanca.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBlanca.Location = New System.Drawing.Point(167, 63)
        Me.rbBlanca.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbBlanca.Name = "rbBlanca"
        Me.rbBlanca.Size = New System.Drawing.Size(59, 18)
        Me.rbBlanca.TabIndex = 44
        Me.rbBlanca.TabStop = True
        Me.rbBlanca.Text = "Blanca"
        Me.rbBlanca.UseVisualStyleBackColor = True
        '
        'rbNegra
        '
        Me.rbNegra.AutoSize = True
        Me.rbNegra.Enabled = False
        Me.rbNegra.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNegra.Location = New System.Drawing.Point(228, 63)
        Me.rbNegra.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbNegra.Name = "rbNegra"
        Me.rbNegra.Size = New System.Drawing.Size(57, 18)
        Me.rbNegra.TabIndex = 45
        Me.rbNegra.TabStop = True
        Me.rbNegra.Text = "Negra"
        Me.rbNegra.UseVisualStyleBackColor = True
        '
        'chkListaProductos
        '
        Me.chkListaProductos.EditValue = "N"
        Me.chkListaProductos.Location = New System.Drawing.Point(36, 61)
        Me.chkListaProductos.MenuManager = Me.BarManager1
        Me.chkListaProductos.Name = "chkListaProductos"
        Me.chkListaProductos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkListaProductos.Properties.Appearance.Options.UseFont = True
        Me.chkListaProductos.Properties.Caption = "Lista de Productos"
        Me.chkListaProductos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkListaProductos.Properties.ValueChecked = "S"
        Me.chkListaProductos.Properties.ValueUnchecked = "N"
        Me.chkListaProductos.Size = New System.Drawing.Size(131, 22)
        Me.chkListaProductos.TabIndex = 43
        Me.chkListaProductos.Tag = ""
        '
        'gcTipoProducto
        '
        Me.gcTipoProducto.Location = New System.Drawing.Point(297, 113)
        Me.gcTipoProducto.LookAndFeel.SkinName = "Blue"
        Me.gcTipoProducto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTipoProducto.MainView = Me.gvTipoProducto
        Me.gcTipoProducto.Name = "gcTipoProducto"
        Me.gcTipoProducto.Size = New System.Drawing.Size(226, 199)
        Me.gcTipoProducto.TabIndex = 56
        Me.gcTipoProducto.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTipoProducto})
        '
        'gvTipoProducto
        '
        Me.gvTipoProducto.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvTipoProducto.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvTipoProducto.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvTipoProducto.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvTipoProducto.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3})
        Me.gvTipoProducto.GridControl = Me.gcTipoProducto
        Me.gvTipoProducto.Name = "gvTipoProducto"
        Me.gvTipoProducto.OptionsCustomization.AllowFilter = False
        Me.gvTipoProducto.OptionsMenu.EnableColumnMenu = False
        Me.gvTipoProducto.OptionsMenu.EnableFooterMenu = False
        Me.gvTipoProducto.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvTipoProducto.OptionsView.ColumnAutoWidth = False
        Me.gvTipoProducto.OptionsView.ShowAutoFilterRow = True
        Me.gvTipoProducto.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = " "
        Me.GridColumn2.ColumnEdit = Me.chkTipoProductoActivo
        Me.GridColumn2.FieldName = "ACTIVO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Tipo Compra"
        Me.GridColumn3.FieldName = "ITEM"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'gcTemporadas
        '
        Me.gcTemporadas.Location = New System.Drawing.Point(36, 113)
        Me.gcTemporadas.LookAndFeel.SkinName = "Blue"
        Me.gcTemporadas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTemporadas.MainView = Me.gvTemporadas
        Me.gcTemporadas.Name = "gcTemporadas"
        Me.gcTemporadas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkTemporadaActivo, Me.chkEstadoCat})
        Me.gcTemporadas.Size = New System.Drawing.Size(226, 199)
        Me.gcTemporadas.TabIndex = 55
        Me.gcTemporadas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTemporadas})
        '
        'gvTemporadas
        '
        Me.gvTemporadas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvTemporadas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvTemporadas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvTemporadas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvTemporadas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn4})
        Me.gvTemporadas.GridControl = Me.gcTemporadas
        Me.gvTemporadas.Name = "gvTemporadas"
        Me.gvTemporadas.OptionsCustomization.AllowFilter = False
        Me.gvTemporadas.OptionsMenu.EnableColumnMenu = False
        Me.gvTemporadas.OptionsMenu.EnableFooterMenu = False
        Me.gvTemporadas.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvTemporadas.OptionsView.ColumnAutoWidth = False
        Me.gvTemporadas.OptionsView.ShowAutoFilterRow = True
        Me.gvTemporadas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = " "
        Me.GridColumn1.ColumnEdit = Me.chkTemporadaActivo
        Me.GridColumn1.FieldName = "ACTIVO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'chkTemporadaActivo
        '
        Me.chkTemporadaActivo.AutoHeight = False
        Me.chkTemporadaActivo.Name = "chkTemporadaActivo"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Temporada"
        Me.GridColumn4.FieldName = "ITEM"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'chkEstadoCat
        '
        Me.chkEstadoCat.AutoHeight = False
        Me.chkEstadoCat.Name = "chkEstadoCat"
        Me.chkEstadoCat.ReadOnly = True
        '
        'chkFlagTipoProducto
        '
        Me.chkFlagTipoProducto.EditValue = "N"
        Me.chkFlagTipoProducto.Location = New System.Drawing.Point(297, 85)
        Me.chkFlagTipoProducto.MenuManager = Me.BarManager1
        Me.chkFlagTipoProducto.Name = "chkFlagTipoProducto"
        Me.chkFlagTipoProducto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagTipoProducto.Properties.Appearance.Options.UseFont = True
        Me.chkFlagTipoProducto.Properties.Caption = "Tipo Compra"
        Me.chkFlagTipoProducto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagTipoProducto.Properties.ValueChecked = "S"
        Me.chkFlagTipoProducto.Properties.ValueUnchecked = "N"
        Me.chkFlagTipoProducto.Size = New System.Drawing.Size(103, 22)
        Me.chkFlagTipoProducto.TabIndex = 50
        Me.chkFlagTipoProducto.Tag = ""
        '
        'chkFlagMarca
        '
        Me.chkFlagMarca.EditValue = "N"
        Me.chkFlagMarca.Location = New System.Drawing.Point(36, 37)
        Me.chkFlagMarca.MenuManager = Me.BarManager1
        Me.chkFlagMarca.Name = "chkFlagMarca"
        Me.chkFlagMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagMarca.Properties.Appearance.Options.UseFont = True
        Me.chkFlagMarca.Properties.Caption = "Marca"
        Me.chkFlagMarca.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagMarca.Properties.ValueChecked = "S"
        Me.chkFlagMarca.Properties.ValueUnchecked = "N"
        Me.chkFlagMarca.Size = New System.Drawing.Size(60, 22)
        Me.chkFlagMarca.TabIndex = 42
        Me.chkFlagMarca.Tag = ""
        '
        'chkFlagAcumulaPuntos
        '
        Me.chkFlagAcumulaPuntos.EditValue = "N"
        Me.chkFlagAcumulaPuntos.Location = New System.Drawing.Point(829, 274)
        Me.chkFlagAcumulaPuntos.MenuManager = Me.BarManager1
        Me.chkFlagAcumulaPuntos.Name = "chkFlagAcumulaPuntos"
        Me.chkFlagAcumulaPuntos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagAcumulaPuntos.Properties.Appearance.Options.UseFont = True
        Me.chkFlagAcumulaPuntos.Properties.Caption = "Acumula Puntos"
        Me.chkFlagAcumulaPuntos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagAcumulaPuntos.Properties.ValueChecked = "S"
        Me.chkFlagAcumulaPuntos.Properties.ValueUnchecked = "N"
        Me.chkFlagAcumulaPuntos.Size = New System.Drawing.Size(113, 22)
        Me.chkFlagAcumulaPuntos.TabIndex = 45
        Me.chkFlagAcumulaPuntos.Tag = ""
        Me.chkFlagAcumulaPuntos.Visible = False
        '
        'chkFlagDNI
        '
        Me.chkFlagDNI.EditValue = "N"
        Me.chkFlagDNI.Location = New System.Drawing.Point(297, 38)
        Me.chkFlagDNI.MenuManager = Me.BarManager1
        Me.chkFlagDNI.Name = "chkFlagDNI"
        Me.chkFlagDNI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagDNI.Properties.Appearance.Options.UseFont = True
        Me.chkFlagDNI.Properties.Caption = "DNI"
        Me.chkFlagDNI.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagDNI.Properties.ValueChecked = "S"
        Me.chkFlagDNI.Properties.ValueUnchecked = "N"
        Me.chkFlagDNI.Size = New System.Drawing.Size(50, 22)
        Me.chkFlagDNI.TabIndex = 48
        Me.chkFlagDNI.Tag = ""
        '
        'chkFlagTemporadas
        '
        Me.chkFlagTemporadas.EditValue = "N"
        Me.chkFlagTemporadas.Location = New System.Drawing.Point(36, 85)
        Me.chkFlagTemporadas.MenuManager = Me.BarManager1
        Me.chkFlagTemporadas.Name = "chkFlagTemporadas"
        Me.chkFlagTemporadas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagTemporadas.Properties.Appearance.Options.UseFont = True
        Me.chkFlagTemporadas.Properties.Caption = "Temporadas"
        Me.chkFlagTemporadas.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagTemporadas.Properties.ValueChecked = "S"
        Me.chkFlagTemporadas.Properties.ValueUnchecked = "N"
        Me.chkFlagTemporadas.Size = New System.Drawing.Size(95, 22)
        Me.chkFlagTemporadas.TabIndex = 46
        Me.chkFlagTemporadas.Tag = ""
        '
        'chkFlagCategorias
        '
        Me.chkFlagCategorias.EditValue = "N"
        Me.chkFlagCategorias.Location = New System.Drawing.Point(36, 13)
        Me.chkFlagCategorias.MenuManager = Me.BarManager1
        Me.chkFlagCategorias.Name = "chkFlagCategorias"
        Me.chkFlagCategorias.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFlagCategorias.Properties.Appearance.Options.UseFont = True
        Me.chkFlagCategorias.Properties.Caption = "Categoría Linea"
        Me.chkFlagCategorias.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagCategorias.Properties.ValueChecked = "S"
        Me.chkFlagCategorias.Properties.ValueUnchecked = "N"
        Me.chkFlagCategorias.Size = New System.Drawing.Size(113, 22)
        Me.chkFlagCategorias.TabIndex = 41
        Me.chkFlagCategorias.Tag = ""
        '
        'pageSucursal
        '
        Me.pageSucursal.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.pageSucursal.Appearance.Header.Options.UseFont = True
        Me.pageSucursal.Controls.Add(Me.gcSucursal)
        Me.pageSucursal.Name = "pageSucursal"
        Me.pageSucursal.Size = New System.Drawing.Size(1102, 328)
        Me.pageSucursal.Text = "Sucursal"
        '
        'gcSucursal
        '
        Me.gcSucursal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSucursal.Location = New System.Drawing.Point(0, 0)
        Me.gcSucursal.LookAndFeel.SkinName = "The Asphalt World"
        Me.gcSucursal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcSucursal.MainView = Me.gvSucursal
        Me.gcSucursal.Name = "gcSucursal"
        Me.gcSucursal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkSucursalActivo})
        Me.gcSucursal.Size = New System.Drawing.Size(1102, 328)
        Me.gcSucursal.TabIndex = 55
        Me.gcSucursal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSucursal})
        '
        'gvSucursal
        '
        Me.gvSucursal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvSucursal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvSucursal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvSucursal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvSucursal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.gvSucursal.GridControl = Me.gcSucursal
        Me.gvSucursal.Name = "gvSucursal"
        Me.gvSucursal.OptionsMenu.EnableColumnMenu = False
        Me.gvSucursal.OptionsMenu.EnableFooterMenu = False
        Me.gvSucursal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvSucursal.OptionsView.ColumnAutoWidth = False
        Me.gvSucursal.OptionsView.ShowAutoFilterRow = True
        Me.gvSucursal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = " "
        Me.GridColumn5.ColumnEdit = Me.chkSucursalActivo
        Me.GridColumn5.FieldName = "ACTIVO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'chkSucursalActivo
        '
        Me.chkSucursalActivo.AutoHeight = False
        Me.chkSucursalActivo.Name = "chkSucursalActivo"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Empresa"
        Me.GridColumn6.FieldName = "EMPRESA"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Sucursal"
        Me.GridColumn7.FieldName = "SUCURSAL"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'pageCategoriaLinea
        '
        Me.pageCategoriaLinea.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.pageCategoriaLinea.Appearance.Header.Options.UseFont = True
        Me.pageCategoriaLinea.Controls.Add(Me.gcLinea)
        Me.pageCategoriaLinea.Controls.Add(Me.gcCategoria)
        Me.pageCategoriaLinea.Name = "pageCategoriaLinea"
        Me.pageCategoriaLinea.Size = New System.Drawing.Size(1102, 328)
        Me.pageCategoriaLinea.Text = "Categoría Linea"
        '
        'gcLinea
        '
        Me.gcLinea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLinea.Location = New System.Drawing.Point(507, 0)
        Me.gcLinea.LookAndFeel.SkinName = "Blue"
        Me.gcLinea.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcLinea.MainView = Me.gvLinea
        Me.gcLinea.Name = "gcLinea"
        Me.gcLinea.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkLineaActivo, Me.chkEstadoLinea})
        Me.gcLinea.Size = New System.Drawing.Size(595, 328)
        Me.gcLinea.TabIndex = 58
        Me.gcLinea.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLinea})
        '
        'gvLinea
        '
        Me.gvLinea.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvLinea.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvLinea.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvLinea.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvLinea.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn24, Me.EstadoLinea, Me.GridColumn26, Me.GridColumn27})
        Me.gvLinea.GridControl = Me.gcLinea
        Me.gvLinea.Name = "gvLinea"
        Me.gvLinea.OptionsCustomization.AllowFilter = False
        Me.gvLinea.OptionsMenu.EnableColumnMenu = False
        Me.gvLinea.OptionsMenu.EnableFooterMenu = False
        Me.gvLinea.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvLinea.OptionsView.ColumnAutoWidth = False
        Me.gvLinea.OptionsView.ShowAutoFilterRow = True
        Me.gvLinea.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvLinea.OptionsView.ShowGroupPanel = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = " "
        Me.GridColumn8.ColumnEdit = Me.chkLineaActivo
        Me.GridColumn8.FieldName = "ACTIVO"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 28
        '
        'chkLineaActivo
        '
        Me.chkLineaActivo.AutoHeight = False
        Me.chkLineaActivo.Name = "chkLineaActivo"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Linea"
        Me.GridColumn9.FieldName = "linea"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 139
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Descuento"
        Me.GridColumn24.FieldName = "DESCUENTO"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 2
        Me.GridColumn24.Width = 76
        '
        'EstadoLinea
        '
        Me.EstadoLinea.Caption = "Estado"
        Me.EstadoLinea.ColumnEdit = Me.chkEstadoLinea
        Me.EstadoLinea.FieldName = "ESTADO"
        Me.EstadoLinea.Name = "EstadoLinea"
        Me.EstadoLinea.Visible = True
        Me.EstadoLinea.VisibleIndex = 3
        Me.EstadoLinea.Width = 60
        '
        'chkEstadoLinea
        '
        Me.chkEstadoLinea.AutoHeight = False
        Me.chkEstadoLinea.Name = "chkEstadoLinea"
        Me.chkEstadoLinea.ReadOnly = True
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "idlinea"
        Me.GridColumn26.FieldName = "idlinea"
        Me.GridColumn26.Name = "GridColumn26"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "idcategoria"
        Me.GridColumn27.FieldName = "IDCATEGORIA"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Width = 88
        '
        'gcCategoria
        '
        Me.gcCategoria.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcCategoria.Location = New System.Drawing.Point(0, 0)
        Me.gcCategoria.LookAndFeel.SkinName = "Blue"
        Me.gcCategoria.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCategoria.MainView = Me.gvCategoria
        Me.gcCategoria.Name = "gcCategoria"
        Me.gcCategoria.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkCategoriaActivo, Me.chkEstadoCategoria})
        Me.gcCategoria.Size = New System.Drawing.Size(507, 328)
        Me.gcCategoria.TabIndex = 57
        Me.gcCategoria.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCategoria})
        '
        'gvCategoria
        '
        Me.gvCategoria.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCategoria.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCategoria.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCategoria.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCategoria.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.EstadoCat})
        Me.gvCategoria.GridControl = Me.gcCategoria
        Me.gvCategoria.Name = "gvCategoria"
        Me.gvCategoria.OptionsCustomization.AllowFilter = False
        Me.gvCategoria.OptionsMenu.EnableColumnMenu = False
        Me.gvCategoria.OptionsMenu.EnableFooterMenu = False
        Me.gvCategoria.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvCategoria.OptionsView.ColumnAutoWidth = False
        Me.gvCategoria.OptionsView.ShowAutoFilterRow = True
        Me.gvCategoria.OptionsView.ShowGroupPanel = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = " "
        Me.GridColumn10.ColumnEdit = Me.chkCategoriaActivo
        Me.GridColumn10.FieldName = "ACTIVO"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        '
        'chkCategoriaActivo
        '
        Me.chkCategoriaActivo.AutoHeight = False
        Me.chkCategoriaActivo.Name = "chkCategoriaActivo"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Categoría"
        Me.GridColumn11.FieldName = "categoria"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'EstadoCat
        '
        Me.EstadoCat.Caption = "Estado"
        Me.EstadoCat.ColumnEdit = Me.chkEstadoCategoria
        Me.EstadoCat.FieldName = "ESTADO"
        Me.EstadoCat.Name = "EstadoCat"
        Me.EstadoCat.Visible = True
        Me.EstadoCat.VisibleIndex = 2
        '
        'chkEstadoCategoria
        '
        Me.chkEstadoCategoria.AutoHeight = False
        Me.chkEstadoCategoria.Name = "chkEstadoCategoria"
        Me.chkEstadoCategoria.ReadOnly = True
        '
        'pageDNI
        '
        Me.pageDNI.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.pageDNI.Appearance.Header.Options.UseFont = True
        Me.pageDNI.Controls.Add(Me.gcDNI)
        Me.pageDNI.Controls.Add(Me.PanelControl1)
        Me.pageDNI.Name = "pageDNI"
        Me.pageDNI.Size = New System.Drawing.Size(1102, 328)
        Me.pageDNI.Text = "DNI"
        '
        'gcDNI
        '
        Me.gcDNI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDNI.Location = New System.Drawing.Point(0, 0)
        Me.gcDNI.LookAndFeel.SkinName = "Blue"
        Me.gcDNI.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDNI.MainView = Me.gvDNI
        Me.gcDNI.Name = "gcDNI"
        Me.gcDNI.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkDNISel, Me.txtDNI})
        Me.gcDNI.Size = New System.Drawing.Size(1102, 286)
        Me.gcDNI.TabIndex = 59
        Me.gcDNI.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDNI})
        '
        'gvDNI
        '
        Me.gvDNI.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDNI.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDNI.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDNI.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDNI.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn29, Me.GridColumn33, Me.GridColumn34})
        Me.gvDNI.GridControl = Me.gcDNI
        Me.gvDNI.Name = "gvDNI"
        Me.gvDNI.OptionsMenu.EnableColumnMenu = False
        Me.gvDNI.OptionsMenu.EnableFooterMenu = False
        Me.gvDNI.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvDNI.OptionsView.ColumnAutoWidth = False
        Me.gvDNI.OptionsView.ShowAutoFilterRow = True
        Me.gvDNI.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvDNI.OptionsView.ShowGroupPanel = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = " "
        Me.GridColumn12.ColumnEdit = Me.chkDNISel
        Me.GridColumn12.FieldName = "ACTIVO"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        '
        'chkDNISel
        '
        Me.chkDNISel.AutoHeight = False
        Me.chkDNISel.Name = "chkDNISel"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "DNI"
        Me.GridColumn13.ColumnEdit = Me.txtDNI
        Me.GridColumn13.FieldName = "NUMERO_IDENTIDAD"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        '
        'txtDNI
        '
        Me.txtDNI.AutoHeight = False
        Me.txtDNI.Name = "txtDNI"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Código Cliente"
        Me.GridColumn14.FieldName = "IDPERSONA"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 97
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Cliente"
        Me.GridColumn15.FieldName = "PERSONA"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        Me.GridColumn15.Width = 324
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Descuento"
        Me.GridColumn29.FieldName = "DESCUENTO"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 4
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Fecha Inicio"
        Me.GridColumn33.FieldName = "FECHA_INICIO"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 5
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Fecha Fin"
        Me.GridColumn34.FieldName = "FECHA_FIN"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 6
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnDNISeleccionar)
        Me.PanelControl1.Controls.Add(Me.btnDNIExportar)
        Me.PanelControl1.Controls.Add(Me.btnDNIImportar)
        Me.PanelControl1.Controls.Add(Me.btnDNIEliminar)
        Me.PanelControl1.Controls.Add(Me.btnDNIAgregar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 286)
        Me.PanelControl1.Name = "PanelControl1"
    End Sub

End Class
