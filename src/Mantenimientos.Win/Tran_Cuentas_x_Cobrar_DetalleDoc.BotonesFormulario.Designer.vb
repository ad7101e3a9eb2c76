Partial Class Tran_Cuentas_x_Cobrar_DetalleDoc
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Cuentas_x_Cobrar_DetalleDoc))
        Me.lbFecha.Size = New System.Drawing.Size(120, 19)
        Me.lbFecha.TabIndex = 40
        Me.lbFecha.Text = "Fecha de Pago:"
        Me.lbFecha.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonControl2.ApplicationButtonText = Nothing
        Me.RibbonControl2.ButtonGroupsVertAlign = DevExpress.Utils.VertAlignment.[Default]
        Me.RibbonControl2.Controller = Me.BarAndDockingController1
        Me.RibbonControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RibbonControl2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnImprimir, Me.btnEliminar})
        Me.RibbonControl2.ItemsVertAlign = DevExpress.Utils.VertAlignment.[Default]
        Me.RibbonControl2.Location = New System.Drawing.Point(0, 593)
        Me.RibbonControl2.MaxItemId = 23
        Me.RibbonControl2.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.[Default]
        Me.RibbonControl2.Name = "RibbonControl2"
        Me.RibbonControl2.PageCategoryAlignment = DevExpress.XtraBars.Ribbon.RibbonPageCategoryAlignment.[Default]
        Me.RibbonControl2.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2})
        Me.RibbonControl2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.[Default]
        Me.RibbonControl2.SelectedPage = Me.RibbonPage2
        Me.RibbonControl2.ShowCategoryInCaption = False
        Me.RibbonControl2.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[Default]
        Me.RibbonControl2.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl2.ShowToolbarCustomizeItem = False
        Me.RibbonControl2.Size = New System.Drawing.Size(950, 98)
        Me.RibbonControl2.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl2.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.[Default]
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSalir.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.AppearanceDisabled.Options.UseFont = True
        Me.btnSalir.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSalir.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.[Default]
        Me.btnSalir.Caption = "Salir    [Esc]"
        Me.btnSalir.Id = 9
        Me.btnSalir.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.LargeWidth = 75
        Me.btnSalir.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'btnImprimir
        '
        Me.btnImprimir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.[Default]
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnImprimir.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.AppearanceDisabled.Options.UseFont = True
        Me.btnImprimir.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnImprimir.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.[Default]
        Me.btnImprimir.Caption = "Imprimir    [F6]"
        Me.btnImprimir.Id = 14
        Me.btnImprimir.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImprimir.LargeGlyph = CType(resources.GetObject("btnImprimir.LargeGlyph"), System.Drawing.Image)
        Me.btnImprimir.LargeWidth = 75
        Me.btnImprimir.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'btnEliminar
        '
        Me.btnEliminar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.[Default]
        Me.btnEliminar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.Appearance.Options.UseFont = True
        Me.btnEliminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEliminar.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.AppearanceDisabled.Options.UseFont = True
        Me.btnEliminar.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEliminar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.[Default]
        Me.btnEliminar.Caption = "Elim. Item"
        Me.btnEliminar.Id = 21
        Me.btnEliminar.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.LargeWidth = 75
        Me.btnEliminar.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.ImageAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnImprimir)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnEliminar, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSalir, True)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        '
        'Appearance
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.Options.UseFont = True
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        '
        'Tran_Cuentas_x_Cobrar_DetalleDoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(950, 691)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Tran_Cuentas_x_Cobrar_DetalleDoc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Facturacion"
        CType(Me.txtDecimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.tabcontrol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabcontrol.ResumeLayout(False)
        Me.panelCobranza.ResumeLayout(False)
        Me.panelCobranza.PerformLayout()
        CType(Me.popDecimal_FPV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popDecimal_FPV.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecimal_FPV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbDecimal_FPV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_pago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_recibir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_recibir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_pago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel2_Container.PerformLayout()
        CType(Me.txtDscto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.deFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
