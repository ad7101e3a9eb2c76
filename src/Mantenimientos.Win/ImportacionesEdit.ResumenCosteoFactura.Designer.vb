Partial Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'LabelControl30
        '
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl30.TabIndex = 555744
        Me.LabelControl30.Text = "PE Total :"
        '
        'txtTotalReal
        '
        Me.txtTotalReal.EditValue = "0"
        Me.txtTotalReal.Location = New System.Drawing.Point(106, 246)
        Me.txtTotalReal.MenuManager = Me.BarManager1
        Me.txtTotalReal.Name = "txtTotalReal"
        Me.txtTotalReal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalReal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalReal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalReal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalReal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalReal.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalReal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalReal.Properties.Mask.EditMask = "n2"
        Me.txtTotalReal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalReal.Properties.ReadOnly = True
        Me.txtTotalReal.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalReal.TabIndex = 555743
        '
        'txtTotalEstimado
        '
        Me.txtTotalEstimado.EditValue = "0"
        Me.txtTotalEstimado.Location = New System.Drawing.Point(106, 165)
        Me.txtTotalEstimado.MenuManager = Me.BarManager1
        Me.txtTotalEstimado.Name = "txtTotalEstimado"
        Me.txtTotalEstimado.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalEstimado.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalEstimado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalEstimado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalEstimado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalEstimado.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalEstimado.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalEstimado.Properties.EditFormat.FormatString = "n2"
        Me.txtTotalEstimado.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalEstimado.Properties.Mask.EditMask = "n2"
        Me.txtTotalEstimado.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalEstimado.Properties.ReadOnly = True
        Me.txtTotalEstimado.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalEstimado.TabIndex = 555742
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl29.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl29.Location = New System.Drawing.Point(3, 44)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(18, 42)
        Me.LabelControl29.TabIndex = 555741
        Me.LabelControl29.Text = "F " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW( _
            10) & "O " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B "
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl27.Location = New System.Drawing.Point(156, 108)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl27.TabIndex = 555740
        Me.LabelControl27.Text = "Estimado"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl28.Location = New System.Drawing.Point(169, 189)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(26, 14)
        Me.LabelControl28.TabIndex = 555739
        Me.LabelControl28.Text = "Real"
        '
        'txtFactorReal
        '
        Me.txtFactorReal.EditValue = "0"
        Me.txtFactorReal.Location = New System.Drawing.Point(106, 226)
        Me.txtFactorReal.MenuManager = Me.BarManager1
        Me.txtFactorReal.Name = "txtFactorReal"
        Me.txtFactorReal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFactorReal.Properties.Appearance.Options.UseBackColor = True
        Me.txtFactorReal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorReal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorReal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFactorReal.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtFactorReal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorReal.Properties.Mask.EditMask = "n2"
        Me.txtFactorReal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorReal.Properties.ReadOnly = True
        Me.txtFactorReal.Size = New System.Drawing.Size(72, 20)
        Me.txtFactorReal.TabIndex = 555737
        '
        'txtFactorEstimado
        '
        Me.txtFactorEstimado.EditValue = "0"
        Me.txtFactorEstimado.Location = New System.Drawing.Point(106, 145)
        Me.txtFactorEstimado.MenuManager = Me.BarManager1
        Me.txtFactorEstimado.Name = "txtFactorEstimado"
        Me.txtFactorEstimado.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFactorEstimado.Properties.Appearance.Options.UseBackColor = True
        Me.txtFactorEstimado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorEstimado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorEstimado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFactorEstimado.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtFactorEstimado.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorEstimado.Properties.EditFormat.FormatString = "n2"
        Me.txtFactorEstimado.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorEstimado.Properties.Mask.EditMask = "n2"
        Me.txtFactorEstimado.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorEstimado.Properties.ReadOnly = True
        Me.txtFactorEstimado.Size = New System.Drawing.Size(72, 20)
        Me.txtFactorEstimado.TabIndex = 555736
        '
        'lblPorcentajeProve
        '
        Me.lblPorcentajeProve.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcentajeProve.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPorcentajeProve.Location = New System.Drawing.Point(9, 147)
        Me.lblPorcentajeProve.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPorcentajeProve.Name = "lblPorcentajeProve"
        Me.lblPorcentajeProve.Size = New System.Drawing.Size(95, 14)
        Me.lblPorcentajeProve.TabIndex = 555734
        Me.lblPorcentajeProve.Text = "Factor Estimado :"
        '
        'txtGastoEstimadoME
        '
        Me.txtGastoEstimadoME.EditValue = "0"
        Me.txtGastoEstimadoME.Location = New System.Drawing.Point(180, 124)
        Me.txtGastoEstimadoME.MenuManager = Me.BarManager1
        Me.txtGastoEstimadoME.Name = "txtGastoEstimadoME"
        Me.txtGastoEstimadoME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGastoEstimadoME.Properties.Appearance.Options.UseBackColor = True
        Me.txtGastoEstimadoME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGastoEstimadoME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtGastoEstimadoME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGastoEstimadoME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtGastoEstimadoME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtGastoEstimadoME.Properties.Mask.EditMask = "n2"
        Me.txtGastoEstimadoME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtGastoEstimadoME.Properties.ReadOnly = True
        Me.txtGastoEstimadoME.Size = New System.Drawing.Size(72, 20)
        Me.txtGastoEstimadoME.TabIndex = 34
        '
        'txtGastoEstimado
        '
        Me.txtGastoEstimado.EditValue = "0"
        Me.txtGastoEstimado.Location = New System.Drawing.Point(106, 124)
        Me.txtGastoEstimado.MenuManager = Me.BarManager1
        Me.txtGastoEstimado.Name = "txtGastoEstimado"
        Me.txtGastoEstimado.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGastoEstimado.Properties.Appearance.Options.UseBackColor = True
        Me.txtGastoEstimado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGastoEstimado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtGastoEstimado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGastoEstimado.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtGastoEstimado.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtGastoEstimado.Properties.Mask.EditMask = "n2"
        Me.txtGastoEstimado.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtGastoEstimado.Properties.ReadOnly = True
        Me.txtGastoEstimado.Size = New System.Drawing.Size(72, 20)
        Me.txtGastoEstimado.TabIndex = 33
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl26.Location = New System.Drawing.Point(12, 126)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(92, 14)
        Me.LabelControl26.TabIndex = 32
        Me.LabelControl26.Text = "Gasto Estimado :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl24.Location = New System.Drawing.Point(108, 23)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl24.TabIndex = 31
        Me.LabelControl24.Text = "Soles"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl25.Location = New System.Drawing.Point(180, 23)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl25.TabIndex = 30
        Me.LabelControl25.Text = "Dolares"
        '
        'txtDiferenciaME
        '
        Me.txtDiferenciaME.EditValue = "0"
        Me.txtDiferenciaME.Location = New System.Drawing.Point(179, 81)
        Me.txtDiferenciaME.MenuManager = Me.BarManager1
        Me.txtDiferenciaME.Name = "txtDiferenciaME"
        Me.txtDiferenciaME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDiferenciaME.Properties.Appearance.Options.UseBackColor = True
        Me.txtDiferenciaME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiferenciaME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDiferenciaME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDiferenciaME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtDiferenciaME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDiferenciaME.Properties.Mask.EditMask = "n2"
        Me.txtDiferenciaME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiferenciaME.Properties.ReadOnly = True
        Me.txtDiferenciaME.Size = New System.Drawing.Size(72, 20)
        Me.txtDiferenciaME.TabIndex = 28
        '
        'txtTotalRecepcionME
        '
        Me.txtTotalRecepcionME.EditValue = "0"
        Me.txtTotalRecepcionME.Location = New System.Drawing.Point(179, 60)
        Me.txtTotalRecepcionME.MenuManager = Me.BarManager1
        Me.txtTotalRecepcionME.Name = "txtTotalRecepcionME"
        Me.txtTotalRecepcionME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalRecepcionME.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalRecepcionME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalRecepcionME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalRecepcionME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalRecepcionME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalRecepcionME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalRecepcionME.Properties.Mask.EditMask = "n2"
        Me.txtTotalRecepcionME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalRecepcionME.Properties.ReadOnly = True
        Me.txtTotalRecepcionME.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalRecepcionME.TabIndex = 27
        '
        'txtTotalPedidoME
        '
        Me.txtTotalPedidoME.EditValue = "0"
        Me.txtTotalPedidoME.Location = New System.Drawing.Point(179, 38)
        Me.txtTotalPedidoME.MenuManager = Me.BarManager1
        Me.txtTotalPedidoME.Name = "txtTotalPedidoME"
        Me.txtTotalPedidoME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalPedidoME.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalPedidoME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalPedidoME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalPedidoME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalPedidoME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalPedidoME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalPedidoME.Properties.Mask.EditMask = "n2"
        Me.txtTotalPedidoME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalPedidoME.Properties.ReadOnly = True
        Me.txtTotalPedidoME.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalPedidoME.TabIndex = 26
        '
        'txtDiferencia
        '
        Me.txtDiferencia.EditValue = "0"
        Me.txtDiferencia.Location = New System.Drawing.Point(106, 81)
        Me.txtDiferencia.MenuManager = Me.BarManager1
        Me.txtDiferencia.Name = "txtDiferencia"
        Me.txtDiferencia.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDiferencia.Properties.Appearance.Options.UseBackColor = True
        Me.txtDiferencia.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiferencia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDiferencia.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDiferencia.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtDiferencia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDiferencia.Properties.Mask.EditMask = "n2"
        Me.txtDiferencia.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiferencia.Properties.ReadOnly = True
        Me.txtDiferencia.Size = New System.Drawing.Size(72, 20)
        Me.txtDiferencia.TabIndex = 25
        '
        'txtTotalRecepcion
        '
        Me.txtTotalRecepcion.EditValue = "0"
        Me.txtTotalRecepcion.Location = New System.Drawing.Point(106, 59)
        Me.txtTotalRecepcion.MenuManager = Me.BarManager1
        Me.txtTotalRecepcion.Name = "txtTotalRecepcion"
        Me.txtTotalRecepcion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalRecepcion.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalRecepcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalRecepcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalRecepcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalRecepcion.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalRecepcion.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalRecepcion.Properties.EditFormat.FormatString = "n2"
        Me.txtTotalRecepcion.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalRecepcion.Properties.Mask.EditMask = "n2"
        Me.txtTotalRecepcion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalRecepcion.Properties.ReadOnly = True
        Me.txtTotalRecepcion.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalRecepcion.TabIndex = 24
        '
        'txtTotalPedido
        '
        Me.txtTotalPedido.EditValue = "0"
        Me.txtTotalPedido.Location = New System.Drawing.Point(106, 38)
        Me.txtTotalPedido.MenuManager = Me.BarManager1
        Me.txtTotalPedido.Name = "txtTotalPedido"
        Me.txtTotalPedido.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalPedido.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalPedido.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalPedido.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalPedido.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalPedido.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalPedido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalPedido.Properties.Mask.EditMask = "n2"
        Me.txtTotalPedido.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalPedido.Properties.ReadOnly = True
        Me.txtTotalPedido.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalPedido.TabIndex = 22
        '
        'lblRecepcion
        '
        Me.lblRecepcion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblRecepcion.Location = New System.Drawing.Point(24, 60)
        Me.lblRecepcion.Name = "lblRecepcion"
        Me.lblRecepcion.Size = New System.Drawing.Size(80, 14)
        Me.lblRecepcion.TabIndex = 15
        Me.lblRecepcion.Text = "Recepcionado:"
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblTotal.Location = New System.Drawing.Point(49, 38)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(55, 14)
        Me.lblTotal.TabIndex = 13
        Me.lblTotal.Text = "Solicitado:"
        '
        'lblDiferencia
        '
        Me.lblDiferencia.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblDiferencia.Location = New System.Drawing.Point(47, 83)
        Me.lblDiferencia.Name = "lblDiferencia"
        Me.lblDiferencia.Size = New System.Drawing.Size(57, 14)
        Me.lblDiferencia.TabIndex = 12
        Me.lblDiferencia.Text = "Diferencia:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 13)
        Me.Label1.TabIndex = 555738
        Me.Label1.Text = "_________________________________________"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.lblTipoCambioDolares)
        Me.GroupControl5.Controls.Add(Me.lblTipoCambioSistema)
        Me.GroupControl5.Controls.Add(Me.txtTipoCambioDolares)
        Me.GroupControl5.Controls.Add(Me.txtTipoCambio)
        Me.GroupControl5.Controls.Add(Me.txtTipoCambioSistema)
        Me.GroupControl5.Controls.Add(Me.lblTipoCambio)
        Me.GroupControl5.Controls.Add(Me.txtMonedaOC)
        Me.GroupControl5.Controls.Add(Me.txtNroFactura)
        Me.GroupControl5.Controls.Add(Me.LabelControl12)
        Me.GroupControl5.Controls.Add(Me.LabelControl13)
        Me.GroupControl5.Controls.Add(Me.deFechaFactura)
        Me.GroupControl5.Controls.Add(Me.LabelControl14)
        Me.GroupControl5.Controls.Add(Me.LabelControl15)
        Me.GroupControl5.Controls.Add(Me.txtNroOrden)
        Me.GroupControl5.Location = New System.Drawing.Point(682, 364)
        Me.GroupControl5.LookAndFeel.SkinName = "Office 2007 Pink"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(406, 269)
        Me.GroupControl5.TabIndex = 5
        Me.GroupControl5.Text = "Factura Comercial"
        '
        'lblTipoCambioDolares
        '
        Me.lblTipoCambioDolares.Location = New System.Drawing.Point(268, 30)
        Me.lblTipoCambioDolares.Name = "lblTipoCambioDolares"
        Me.lblTipoCambioDolares.Size = New System.Drawing.Size(68, 13)
        Me.lblTipoCambioDolares.TabIndex = 22
        Me.lblTipoCambioDolares.Text = "TC a Dolares :"
        Me.lblTipoCambioDolares.Visible = False
        '
        'lblTipoCambioSistema
        '
        Me.lblTipoCambioSistema.Location = New System.Drawing.Point(242, 82)
        Me.lblTipoCambioSistema.Name = "lblTipoCambioSistema"
        Me.lblTipoCambioSistema.Size = New System.Drawing.Size(95, 13)
        Me.lblTipoCambioSistema.TabIndex = 21
        Me.lblTipoCambioSistema.Text = "TC de M.E. a M.N. :"
        Me.lblTipoCambioSistema.Visible = False
        '
        'txtTipoCambioDolares
        '
        Me.txtTipoCambioDolares.Location = New System.Drawing.Point(339, 27)
        Me.txtTipoCambioDolares.MenuManager = Me.BarManager1
        Me.txtTipoCambioDolares.Name = "txtTipoCambioDolares"
        Me.txtTipoCambioDolares.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambioDolares.Properties.Mask.EditMask = "n4"
        Me.txtTipoCambioDolares.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambioDolares.Size = New System.Drawing.Size(60, 20)
        Me.txtTipoCambioDolares.TabIndex = 20
        Me.txtTipoCambioDolares.Visible = False
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.Location = New System.Drawing.Point(339, 51)
        Me.txtTipoCambio.MenuManager = Me.BarManager1
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambio.Size = New System.Drawing.Size(60, 20)
        Me.txtTipoCambio.TabIndex = 19
        Me.txtTipoCambio.Visible = False
        '
        'txtTipoCambioSistema
        '
        Me.txtTipoCambioSistema.Location = New System.Drawing.Point(339, 77)
        Me.txtTipoCambioSistema.MenuManager = Me.BarManager1
        Me.txtTipoCambioSistema.Name = "txtTipoCambioSistema"
        Me.txtTipoCambioSistema.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambioSistema.Size = New System.Drawing.Size(60, 20)
        Me.txtTipoCambioSistema.TabIndex = 18
        Me.txtTipoCambioSistema.Visible = False
        '
        'lblTipoCambio
        '
        Me.lblTipoCambio.Location = New System.Drawing.Point(241, 54)
        Me.lblTipoCambio.Name = "lblTipoCambio"
        Me.lblTipoCambio.Size = New System.Drawing.Size(95, 13)
        Me.lblTipoCambio.TabIndex = 16
        Me.lblTipoCambio.Text = "TC de M.E. a M.N. :"
        Me.lblTipoCambio.Visible = False
        '
        'txtMonedaOC
        '
        Me.txtMonedaOC.Enabled = False
        Me.txtMonedaOC.Location = New System.Drawing.Point(129, 105)
        Me.txtMonedaOC.MenuManager = Me.BarManager1
        Me.txtMonedaOC.Name = "txtMonedaOC"
        Me.txtMonedaOC.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.txtMonedaOC.Properties.Appearance.Options.UseBackColor = True
        Me.txtMonedaOC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMonedaOC.Size = New System.Drawing.Size(39, 20)
        Me.txtMonedaOC.TabIndex = 14
        '
        'txtNroFactura
        '
        Me.txtNroFactura.Location = New System.Drawing.Point(129, 51)
        Me.txtNroFactura.MenuManager = Me.BarManager1
        Me.txtNroFactura.Name = "txtNroFactura"
        Me.txtNroFactura.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNroFactura.Size = New System.Drawing.Size(100, 20)
        Me.txtNroFactura.TabIndex = 13
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl12.Location = New System.Drawing.Point(6, 109)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(123, 14)
        Me.LabelControl12.TabIndex = 12
        Me.LabelControl12.Text = "Mon. Factura/Invoice :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl13.Location = New System.Drawing.Point(11, 81)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(119, 14)
        Me.LabelControl13.TabIndex = 10
        Me.LabelControl13.Text = "Fec. Factura/Invoice :"
        '
        'deFechaFactura
        '
        Me.deFechaFactura.EditValue = Nothing
        Me.deFechaFactura.Location = New System.Drawing.Point(129, 77)
        Me.deFechaFactura.MenuManager = Me.BarManager1
        Me.deFechaFactura.Name = "deFechaFactura"
        Me.deFechaFactura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFactura.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFactura.Size = New System.Drawing.Size(100, 20)
        Me.deFechaFactura.TabIndex = 11
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl14.Location = New System.Drawing.Point(14, 53)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(115, 14)
        Me.LabelControl14.TabIndex = 8
        Me.LabelControl14.Text = "Nro Factura/Invoice :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl15.Location = New System.Drawing.Point(104, 29)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl15.TabIndex = 6
        Me.LabelControl15.Text = "OC :"
        '
        'txtNroOrden
        '
        Me.txtNroOrden.Enabled = False
        Me.txtNroOrden.Location = New System.Drawing.Point(129, 26)
        Me.txtNroOrden.MenuManager = Me.BarManager1
        Me.txtNroOrden.Name = "txtNroOrden"
        Me.txtNroOrden.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.txtNroOrden.Properties.Appearance.Options.UseBackColor = True
        Me.txtNroOrden.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNroOrden.Size = New System.Drawing.Size(100, 20)
        Me.txtNroOrden.TabIndex = 8
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.rgMoneda)
        Me.GroupControl3.Location = New System.Drawing.Point(896, 6)
        Me.GroupControl3.LookAndFeel.SkinName = "Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(194, 83)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Moneda Resultado"
        '
        'rgMoneda
        '
        Me.rgMoneda.EditValue = "01"
        Me.rgMoneda.Location = New System.Drawing.Point(14, 19)
        Me.rgMoneda.MenuManager = Me.BarManager1
        Me.rgMoneda.Name = "rgMoneda"
        Me.rgMoneda.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgMoneda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.rgMoneda.Properties.Appearance.Options.UseBackColor = True
        Me.rgMoneda.Properties.Appearance.Options.UseFont = True
        Me.rgMoneda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgMoneda.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("01", "Moneda Nacional"), New DevExpress.XtraEditors.Controls.RadioGroupItem("02", "Moneda Extranjera")})
        Me.rgMoneda.Size = New System.Drawing.Size(148, 64)
        Me.rgMoneda.TabIndex = 4
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.lblPorcentaje)
        Me.GroupControl4.Controls.Add(Me.lblTipoCosteoImportacion)
        Me.GroupControl4.Controls.Add(Me.rgCosteoImportacion)
        Me.GroupControl4.Controls.Add(Me.SplitContainerControl1)
        Me.GroupControl4.Controls.Add(Me.btnEliminarOrden)
        Me.GroupControl4.Controls.Add(Me.btnAgregarOrden)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 92)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1082, 269)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Orden de Compra / Factura Invoice"
        '
        'lblPorcentaje
        '
        Me.lblPorcentaje.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcentaje.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPorcentaje.Location = New System.Drawing.Point(486, 28)
        Me.lblPorcentaje.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPorcentaje.Name = "lblPorcentaje"
        Me.lblPorcentaje.Size = New System.Drawing.Size(125, 16)
        Me.lblPorcentaje.TabIndex = 555733
        Me.lblPorcentaje.Text = "Factor : 000000.00 %"
        Me.lblPorcentaje.Visible = False
        '
        'lblTipoCosteoImportacion
        '
        Me.lblTipoCosteoImportacion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCosteoImportacion.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTipoCosteoImportacion.Location = New System.Drawing.Point(197, 26)
        Me.lblTipoCosteoImportacion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTipoCosteoImportacion.Name = "lblTipoCosteoImportacion"
        Me.lblTipoCosteoImportacion.Size = New System.Drawing.Size(77, 16)
        Me.lblTipoCosteoImportacion.TabIndex = 555726
        Me.lblTipoCosteoImportacion.Text = "Tipo Costeo :"
        Me.lblTipoCosteoImportacion.Visible = False
        '
        'rgCosteoImportacion
        '
        Me.rgCosteoImportacion.Location = New System.Drawing.Point(276, 24)
        Me.rgCosteoImportacion.MenuManager = Me.BarManager1
        Me.rgCosteoImportacion.Name = "rgCosteoImportacion"
        Me.rgCosteoImportacion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCosteoImportacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgCosteoImportacion.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rgCosteoImportacion.Properties.Appearance.Options.UseBackColor = True
        Me.rgCosteoImportacion.Properties.Appearance.Options.UseFont = True
        Me.rgCosteoImportacion.Properties.Appearance.Options.UseForeColor = True
        Me.rgCosteoImportacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgCosteoImportacion.Properties.Columns = 2
        Me.rgCosteoImportacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Prorrateado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Porcentaje")})
        Me.rgCosteoImportacion.Properties.ReadOnly = True
        Me.rgCosteoImportacion.Size = New System.Drawing.Size(203, 21)
        Me.rgCosteoImportacion.TabIndex = 555723
        Me.rgCosteoImportacion.Visible = False
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(8, 52)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcOrden)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gcOrdenComplementaria)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1069, 212)
        Me.SplitContainerControl1.SplitterPosition = 630
        Me.SplitContainerControl1.TabIndex = 9
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'gcOrden
        '
        Me.gcOrden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcOrden.Location = New System.Drawing.Point(0, 0)
        Me.gcOrden.LookAndFeel.SkinName = "Blue"
        Me.gcOrden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcOrden.MainView = Me.gvOrden
        Me.gcOrden.MenuManager = Me.BarManager1
        Me.gcOrden.Name = "gcOrden"
        Me.gcOrden.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK, Me.chkComplementaria})
        Me.gcOrden.Size = New System.Drawing.Size(630, 212)
        Me.gcOrden.TabIndex = 8
        Me.gcOrden.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOrden})
        '
        'gvOrden
        '
        Me.gvOrden.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvOrden.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvOrden.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvOrden.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub

End Class
