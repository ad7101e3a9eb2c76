Partial Class Man_Documento_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtCodTributario.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCodTributario.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCodTributario.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCodTributario.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCodTributario.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCodTributario.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtCodTributario.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCodTributario.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCodTributario.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCodTributario.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCodTributario.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodTributario.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCodTributario.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodTributario.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodTributario.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodTributario.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCodTributario.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCodTributario.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCodTributario.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCodTributario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCodTributario.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodTributario.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtCodTributario.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtCodTributario.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCodTributario.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtCodTributario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodTributario.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtCodTributario.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtCodTributario.Properties.MaxLength = 10
        Me.txtCodTributario.Size = New System.Drawing.Size(80, 22)
        Me.txtCodTributario.TabIndex = 2
        Me.txtCodTributario.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.LabelControl1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl1.Location = New System.Drawing.Point(2, 99)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl1.TabIndex = 161
        Me.LabelControl1.Text = "Cod. Tributario :"
        Me.LabelControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.Options.UseFont = True
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(500, 470)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtCodTributario)
        Me.Controls.Add(Me.chIGV)
        Me.Controls.Add(Me.chLetraCobrar)
        Me.Controls.Add(Me.chLetra)
        Me.Controls.Add(Me.chGasto)
        Me.Controls.Add(Me.chRetencion)
        Me.Controls.Add(Me.chCompra)
        Me.Controls.Add(Me.chOPago)
        Me.Controls.Add(Me.chPagoAdelantado)
        Me.Controls.Add(Me.chPercepcion)
        Me.Controls.Add(Me.chCotizacion)
        Me.Controls.Add(Me.chPOS)
        Me.Controls.Add(Me.chOS)
        Me.Controls.Add(Me.chRPH)
        Me.Controls.Add(Me.chNotaCredito)
        Me.Controls.Add(Me.chVenta)
        Me.Controls.Add(Me.chAlmacen)
        Me.Controls.Add(Me.chCredito)
        Me.Controls.Add(Me.rgDH)
        Me.Controls.Add(Me.chSerie)
        Me.Controls.Add(Me.chEstado)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtAbrev)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Man_Documento_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documento"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgDH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chNotaCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chRPH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chPOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chCotizacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chPercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chPagoAdelantado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chOPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chGasto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chLetra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chLetraCobrar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodTributario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
