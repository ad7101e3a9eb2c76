Partial Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'chkEstadoLinea2
        '
        Me.chkEstadoLinea2.AutoHeight = False
        Me.chkEstadoLinea2.Name = "chkEstadoLinea2"
        Me.chkEstadoLinea2.ReadOnly = True
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "idlinea"
        Me.GridColumn46.FieldName = "idlinea"
        Me.GridColumn46.Name = "GridColumn46"
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "idcategoria"
        Me.GridColumn47.FieldName = "IDCATEGORIA"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Width = 88
        '
        'gcCategoria2
        '
        Me.gcCategoria2.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcCategoria2.Location = New System.Drawing.Point(0, 0)
        Me.gcCategoria2.LookAndFeel.SkinName = "Blue"
        Me.gcCategoria2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCategoria2.MainView = Me.gvCategoria2
        Me.gcCategoria2.Name = "gcCategoria2"
        Me.gcCategoria2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkCategoriaActivo2, Me.chkEstadoCategoria2})
        Me.gcCategoria2.Size = New System.Drawing.Size(507, 328)
        Me.gcCategoria2.TabIndex = 59
        Me.gcCategoria2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCategoria2})
        '
        'gvCategoria2
        '
        Me.gvCategoria2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCategoria2.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCategoria2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCategoria2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCategoria2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn48, Me.GridColumn49, Me.GridColumn50})
        Me.gvCategoria2.GridControl = Me.gcCategoria2
        Me.gvCategoria2.Name = "gvCategoria2"
        Me.gvCategoria2.OptionsCustomization.AllowFilter = False
        Me.gvCategoria2.OptionsMenu.EnableColumnMenu = False
        Me.gvCategoria2.OptionsMenu.EnableFooterMenu = False
        Me.gvCategoria2.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvCategoria2.OptionsView.ColumnAutoWidth = False
        Me.gvCategoria2.OptionsView.ShowAutoFilterRow = True
        Me.gvCategoria2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = " "
        Me.GridColumn48.ColumnEdit = Me.chkCategoriaActivo2
        Me.GridColumn48.FieldName = "ACTIVO"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 0
        '
        'chkCategoriaActivo2
        '
        Me.chkCategoriaActivo2.AutoHeight = False
        Me.chkCategoriaActivo2.Name = "chkCategoriaActivo2"
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Categoría"
        Me.GridColumn49.FieldName = "categoria"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 1
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Estado"
        Me.GridColumn50.ColumnEdit = Me.chkEstadoCategoria2
        Me.GridColumn50.FieldName = "ESTADO"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 2
        '
        'chkEstadoCategoria2
        '
        Me.chkEstadoCategoria2.AutoHeight = False
        Me.chkEstadoCategoria2.Name = "chkEstadoCategoria2"
        Me.chkEstadoCategoria2.ReadOnly = True
        '
        'pageListaProductos2
        '
        Me.pageListaProductos2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.pageListaProductos2.Appearance.Header.Options.UseFont = True
        Me.pageListaProductos2.Controls.Add(Me.gcListaProductos2)
        Me.pageListaProductos2.Controls.Add(Me.PanelControl6)
        Me.pageListaProductos2.Name = "pageListaProductos2"
        Me.pageListaProductos2.Size = New System.Drawing.Size(1102, 328)
        Me.pageListaProductos2.Text = "Lista Blanca de Productos 2"
        '
        'gcListaProductos2
        '
        Me.gcListaProductos2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcListaProductos2.Location = New System.Drawing.Point(0, 0)
        Me.gcListaProductos2.LookAndFeel.SkinName = "Blue"
        Me.gcListaProductos2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcListaProductos2.MainView = Me.gvListaProductos2
        Me.gcListaProductos2.Name = "gcListaProductos2"
        Me.gcListaProductos2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit7, Me.RepositoryItemTextEdit4})
        Me.gcListaProductos2.Size = New System.Drawing.Size(1102, 286)
        Me.gcListaProductos2.TabIndex = 63
        Me.gcListaProductos2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvListaProductos2})
        '
        'gvListaProductos2
        '
        Me.gvListaProductos2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvListaProductos2.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvListaProductos2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvListaProductos2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvListaProductos2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55})
        Me.gvListaProductos2.GridControl = Me.gcListaProductos2
        Me.gvListaProductos2.Name = "gvListaProductos2"
        Me.gvListaProductos2.OptionsCustomization.AllowFilter = False
        Me.gvListaProductos2.OptionsMenu.EnableColumnMenu = False
        Me.gvListaProductos2.OptionsMenu.EnableFooterMenu = False
        Me.gvListaProductos2.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvListaProductos2.OptionsView.ColumnAutoWidth = False
        Me.gvListaProductos2.OptionsView.ShowAutoFilterRow = True
        Me.gvListaProductos2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvListaProductos2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = " "
        Me.GridColumn51.ColumnEdit = Me.RepositoryItemCheckEdit7
        Me.GridColumn51.FieldName = "ACTIVO"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit7
        '
        Me.RepositoryItemCheckEdit7.AutoHeight = False
        Me.RepositoryItemCheckEdit7.Name = "RepositoryItemCheckEdit7"
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Código Producto"
        Me.GridColumn52.ColumnEdit = Me.RepositoryItemTextEdit4
        Me.GridColumn52.FieldName = "CODIGO_PRODUCTO"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 1
        Me.GridColumn52.Width = 162
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Producto"
        Me.GridColumn53.FieldName = "PRODUCTO"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 2
        Me.GridColumn53.Width = 431
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Descuento %"
        Me.GridColumn54.FieldName = "DESCUENTO"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.OptionsColumn.AllowEdit = False
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 3
        Me.GridColumn54.Width = 86
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Precio Oferta"
        Me.GridColumn55.DisplayFormat.FormatString = "n"
        Me.GridColumn55.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn55.FieldName = "PRECIO_OFERTA"
        Me.GridColumn55.GroupFormat.FormatString = "n"
        Me.GridColumn55.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 4
        Me.GridColumn55.Width = 89
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.btnProductoSeleccionar2)
        Me.PanelControl6.Controls.Add(Me.btnProductoExportar2)
        Me.PanelControl6.Controls.Add(Me.btnProductoImportar2)
        Me.PanelControl6.Controls.Add(Me.btnProductoEliminar2)
        Me.PanelControl6.Controls.Add(Me.btnProductoAgregar2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl6.Location = New System.Drawing.Point(0, 286)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(1102, 42)
        Me.PanelControl6.TabIndex = 64
        '
        'btnProductoSeleccionar2
        '
        Me.btnProductoSeleccionar2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnProductoSeleccionar2.Appearance.Options.UseFont = True
        Me.btnProductoSeleccionar2.Location = New System.Drawing.Point(420, 7)
        Me.btnProductoSeleccionar2.Name = "btnProductoSeleccionar2"
        Me.btnProductoSeleccionar2.Size = New System.Drawing.Size(104, 26)
        Me.btnProductoSeleccionar2.TabIndex = 4
        Me.btnProductoSeleccionar2.Text = "Marcar Todo"
        '
        'btnProductoExportar2
        '
        Me.btnProductoExportar2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnProductoExportar2.Appearance.Options.UseFont = True
        Me.btnProductoExportar2.Image = My.Resources.Resources.excel_24
        Me.btnProductoExportar2.Location = New System.Drawing.Point(318, 7)
        Me.btnProductoExportar2.Name = "btnProductoExportar2"
        Me.btnProductoExportar2.Size = New System.Drawing.Size(84, 26)
        Me.btnProductoExportar2.TabIndex = 3
        Me.btnProductoExportar2.Text = "Exportar"
        '
        'btnProductoImportar2
        '
        Me.btnProductoImportar2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnProductoImportar2.Appearance.Options.UseFont = True
        Me.btnProductoImportar2.Image = My.Resources.Resources.excel_24
        Me.btnProductoImportar2.Location = New System.Drawing.Point(216, 7)
        Me.btnProductoImportar2.Name = "btnProductoImportar2"
        Me.btnProductoImportar2.Size = New System.Drawing.Size(84, 26)
        Me.btnProductoImportar2.TabIndex = 2
        Me.btnProductoImportar2.Text = "Importar"
        '
        'btnProductoEliminar2
        '
        Me.btnProductoEliminar2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnProductoEliminar2.Appearance.Options.UseFont = True
        Me.btnProductoEliminar2.Location = New System.Drawing.Point(114, 7)
        Me.btnProductoEliminar2.Name = "btnProductoEliminar2"
        Me.btnProductoEliminar2.Size = New System.Drawing.Size(84, 26)
        Me.btnProductoEliminar2.TabIndex = 1
        Me.btnProductoEliminar2.Text = "Eliminar"
        '
        'btnProductoAgregar2
        '
        Me.btnProductoAgregar2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnProductoAgregar2.Appearance.Options.UseFont = True
        Me.btnProductoAgregar2.Image = My.Resources.Resources.add3
        Me.btnProductoAgregar2.Location = New System.Drawing.Point(12, 7)
        Me.btnProductoAgregar2.Name = "btnProductoAgregar2"
        Me.btnProductoAgregar2.Size = New System.Drawing.Size(84, 26)
        Me.btnProductoAgregar2.TabIndex = 0
        Me.btnProductoAgregar2.Text = "Agregar"
        '
        'page3Grupos
        '
        Me.page3Grupos.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.page3Grupos.Appearance.Header.Options.UseFont = True
        Me.page3Grupos.Controls.Add(Me.gcGrupo)
        Me.page3Grupos.Controls.Add(Me.PanelControl7)
        Me.page3Grupos.Name = "page3Grupos"
        Me.page3Grupos.Size = New System.Drawing.Size(1102, 328)
        Me.page3Grupos.Text = "3 Grupos"
        '
        'gcGrupo
        '
        Me.gcGrupo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrupo.Location = New System.Drawing.Point(0, 0)
        Me.gcGrupo.LookAndFeel.SkinName = "Blue"
        Me.gcGrupo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcGrupo.MainView = Me.gvGrupo
        Me.gcGrupo.Name = "gcGrupo"
        Me.gcGrupo.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemTextEdit9, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6, Me.RepositoryItemTextEdit7, Me.RepositoryItemTextEdit8})
        Me.gcGrupo.Size = New System.Drawing.Size(1102, 285)
        Me.gcGrupo.TabIndex = 66
        Me.gcGrupo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrupo})
        '
        'gvGrupo
        '
        Me.gvGrupo.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvGrupo.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvGrupo.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvGrupo.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvGrupo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61})
        Me.gvGrupo.GridControl = Me.gcGrupo
        Me.gvGrupo.Name = "gvGrupo"
        Me.gvGrupo.OptionsMenu.EnableColumnMenu = False
        Me.gvGrupo.OptionsMenu.EnableFooterMenu = False
        Me.gvGrupo.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvGrupo.OptionsView.ColumnAutoWidth = False
        Me.gvGrupo.OptionsView.ShowAutoFilterRow = True
        Me.gvGrupo.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvGrupo.OptionsView.ShowGroupPanel = False
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = " "
        Me.GridColumn58.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn58.FieldName = "ACTIVO"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 0
        Me.GridColumn58.Width = 32
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "GRUPO 1"
        Me.GridColumn59.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.GridColumn59.FieldName = "GRUPO1"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 1
        Me.GridColumn59.Width = 130
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "GRUPO 2"
        Me.GridColumn60.ColumnEdit = Me.RepositoryItemTextEdit6
        Me.GridColumn60.FieldName = "GRUPO2"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 2
        Me.GridColumn60.Width = 129
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "GRUPO 3"
        Me.GridColumn61.ColumnEdit = Me.RepositoryItemTextEdit7
        Me.GridColumn61.FieldName = "GRUPO3"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 3
        Me.GridColumn61.Width = 129
        '
        'RepositoryItemTextEdit7
        '
        Me.RepositoryItemTextEdit7.AutoHeight = False
        Me.RepositoryItemTextEdit7.Name = "RepositoryItemTextEdit7"
        '
        'RepositoryItemTextEdit9
        '
        Me.RepositoryItemTextEdit9.AutoHeight = False
        Me.RepositoryItemTextEdit9.Name = "RepositoryItemTextEdit9"
        '
        'RepositoryItemTextEdit8
        '
        Me.RepositoryItemTextEdit8.AutoHeight = False
        Me.RepositoryItemTextEdit8.Name = "RepositoryItemTextEdit8"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.SimpleButton3)
        Me.PanelControl7.Controls.Add(Me.btnEliminarGrupo)
        Me.PanelControl7.Controls.Add(Me.btnNuevoGrupo)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Location = New System.Drawing.Point(0, 285)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(1102, 43)
        Me.PanelControl7.TabIndex = 65
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(264, 7)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(104, 26)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.Text = "Marcar Todo"
        '
        'btnEliminarGrupo
        '
        Me.btnEliminarGrupo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEliminarGrupo.Appearance.Options.UseFont = True
        Me.btnEliminarGrupo.Location = New System.Drawing.Point(158, 7)
        Me.btnEliminarGrupo.Name = "btnEliminarGrupo"
        Me.btnEliminarGrupo.Size = New System.Drawing.Size(84, 26)
        Me.btnEliminarGrupo.TabIndex = 1
        Me.btnEliminarGrupo.Text = "Eliminar"
        '
        'btnNuevoGrupo
        '
        Me.btnNuevoGrupo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnNuevoGrupo.Appearance.Options.UseFont = True
        Me.btnNuevoGrupo.Image = My.Resources.Resources.add_pages
        Me.btnNuevoGrupo.Location = New System.Drawing.Point(12, 7)
        Me.btnNuevoGrupo.Name = "btnNuevoGrupo"
        Me.btnNuevoGrupo.Size = New System.Drawing.Size(128, 26)
        Me.btnNuevoGrupo.TabIndex = 0
        Me.btnNuevoGrupo.Text = "Nuevo Grupo"
        '
        'MotorPromocionesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1108, 423)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MotorPromocionesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.chkTipoProductoActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.pageGeneral.ResumeLayout(False)
        Me.pageGeneral.PerformLayout()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoPromocion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageParametros.ResumeLayout(False)
        Me.pageParametros.PerformLayout()
        CType(Me.chkReferencial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoValeGenerico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagValeAutomatico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagValeGenerico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagProductoGratis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListaProductos2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagCategorias2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag2doProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagManual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagCombos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagListaPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagPrecioOferta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagGlobal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagConvenios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListaProductos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTipoProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTipoProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTemporadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTemporadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTemporadaActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstadoCat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagTipoProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagAcumulaPuntos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagDNI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagTemporadas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagCategorias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageSucursal.ResumeLayout(False)
        CType(Me.gcSucursal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSucursal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSucursalActivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageCategoriaLinea.ResumeLayout(False)
        CType(Me.gcLinea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLinea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLineaActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstadoLinea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCategoriaActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstadoCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageDNI.ResumeLayout(False)
        CType(Me.gcDNI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDNI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDNISel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDNI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.pageMarca.ResumeLayout(False)
        CType(Me.gcListaMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvListaMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListaMarcaActivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageListaProductos.ResumeLayout(False)
        CType(Me.gcListaProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvListaProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListaProductosActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.pageListaNegra.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.gcListaNegraProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvListaNegraProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListaNegraProductosActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.pageConvenios.ResumeLayout(False)
        CType(Me.gcConvenios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvConvenios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.pageCombos.ResumeLayout(False)
        CType(Me.gcCombos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCombos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.pageCategoriaLinea2.ResumeLayout(False)
        CType(Me.gcLinea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLinea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLineaActivo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstadoLinea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCategoria2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCategoria2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCategoriaActivo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstadoCategoria2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageListaProductos2.ResumeLayout(False)
        CType(Me.gcListaProductos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvListaProductos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.page3Grupos.ResumeLayout(False)
        CType(Me.gcGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
