Partial Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtImporteNeto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.txtImporteNeto.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteNeto.Properties.Appearance.Options.UseFont = True
        Me.txtImporteNeto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporteNeto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteNeto.Properties.DisplayFormat.FormatString = "n"
        Me.txtImporteNeto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteNeto.Properties.Mask.EditMask = "n"
        Me.txtImporteNeto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteNeto.Properties.ReadOnly = True
        Me.txtImporteNeto.Size = New System.Drawing.Size(74, 20)
        Me.txtImporteNeto.TabIndex = 2358
        '
        'rgDocumentoAlmacen
        '
        Me.rgDocumentoAlmacen.EditValue = "005"
        Me.rgDocumentoAlmacen.Enabled = False
        Me.rgDocumentoAlmacen.Location = New System.Drawing.Point(90, 148)
        Me.rgDocumentoAlmacen.MenuManager = Me.BarManager1
        Me.rgDocumentoAlmacen.Name = "rgDocumentoAlmacen"
        Me.rgDocumentoAlmacen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgDocumentoAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rgDocumentoAlmacen.Properties.Appearance.Options.UseBackColor = True
        Me.rgDocumentoAlmacen.Properties.Appearance.Options.UseFont = True
        Me.rgDocumentoAlmacen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgDocumentoAlmacen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("008", "PS"), New DevExpress.XtraEditors.Controls.RadioGroupItem("005", "GR")})
        Me.rgDocumentoAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.rgDocumentoAlmacen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgDocumentoAlmacen.Size = New System.Drawing.Size(105, 24)
        Me.rgDocumentoAlmacen.TabIndex = 2401
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl9.Enabled = False
        Me.LabelControl9.Location = New System.Drawing.Point(4, 151)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl9.TabIndex = 2400
        Me.LabelControl9.Text = "Doc Almacén :"
        '
        'chIncluyeIGV
        '
        Me.chIncluyeIGV.EditValue = "N"
        Me.chIncluyeIGV.Enabled = False
        Me.chIncluyeIGV.Location = New System.Drawing.Point(133, 173)
        Me.chIncluyeIGV.Name = "chIncluyeIGV"
        Me.chIncluyeIGV.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chIncluyeIGV.Properties.Appearance.Options.UseFont = True
        Me.chIncluyeIGV.Properties.Caption = "Precios incl. IGV"
        Me.chIncluyeIGV.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chIncluyeIGV.Properties.LookAndFeel.SkinName = "Black"
        Me.chIncluyeIGV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chIncluyeIGV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chIncluyeIGV.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chIncluyeIGV.Properties.ValueChecked = "N"
        Me.chIncluyeIGV.Properties.ValueUnchecked = "S"
        Me.chIncluyeIGV.Size = New System.Drawing.Size(125, 22)
        Me.chIncluyeIGV.TabIndex = 2399
        Me.chIncluyeIGV.TabStop = False
        '
        'chAfectaInventario
        '
        Me.chAfectaInventario.EditValue = "N"
        Me.chAfectaInventario.Enabled = False
        Me.chAfectaInventario.Location = New System.Drawing.Point(3, 173)
        Me.chAfectaInventario.Name = "chAfectaInventario"
        Me.chAfectaInventario.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chAfectaInventario.Properties.Appearance.Options.UseFont = True
        Me.chAfectaInventario.Properties.Caption = "Afecta Inventario"
        Me.chAfectaInventario.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chAfectaInventario.Properties.LookAndFeel.SkinName = "Black"
        Me.chAfectaInventario.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chAfectaInventario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chAfectaInventario.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chAfectaInventario.Properties.ValueChecked = "S"
        Me.chAfectaInventario.Properties.ValueUnchecked = "N"
        Me.chAfectaInventario.Size = New System.Drawing.Size(124, 22)
        Me.chAfectaInventario.TabIndex = 2397
        Me.chAfectaInventario.TabStop = False
        '
        'txtObs
        '
        Me.txtObs.EditValue = ""
        Me.txtObs.Enabled = False
        Me.txtObs.EnterMoveNextControl = True
        Me.txtObs.Location = New System.Drawing.Point(93, 197)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObs.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtObs.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.Properties.LookAndFeel.SkinName = "Black"
        Me.txtObs.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtObs.Properties.MaxLength = 100
        Me.txtObs.Size = New System.Drawing.Size(485, 22)
        Me.txtObs.TabIndex = 2398
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Enabled = False
        Me.LabelControl6.Location = New System.Drawing.Point(10, 200)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl6.TabIndex = 2396
        Me.LabelControl6.Text = "Observación :"
        '
        'cbMovimiento
        '
        Me.cbMovimiento.EnterMoveNextControl = True
        Me.cbMovimiento.Location = New System.Drawing.Point(388, 125)
        Me.cbMovimiento.Name = "cbMovimiento"
        Me.cbMovimiento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbMovimiento.Properties.Appearance.Options.UseFont = True
        Me.cbMovimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbMovimiento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMovimiento.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbMovimiento.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMovimiento.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMovimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMovimiento.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmovimiento", "idmovimiento", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("movimiento_almacen", "movimiento_almacen")})
        Me.cbMovimiento.Properties.DisplayMember = "movimiento_almacen"
        Me.cbMovimiento.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbMovimiento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMovimiento.Properties.NullText = ""
        Me.cbMovimiento.Properties.ShowFooter = False
        Me.cbMovimiento.Properties.ShowHeader = False
        Me.cbMovimiento.Properties.ValueMember = "idmovimiento"
        Me.cbMovimiento.Size = New System.Drawing.Size(190, 22)
        Me.cbMovimiento.TabIndex = 2395
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Enabled = False
        Me.LabelControl12.Location = New System.Drawing.Point(312, 128)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl12.TabIndex = 2394
        Me.LabelControl12.Text = "Movimiento :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Enabled = False
        Me.LabelControl5.Location = New System.Drawing.Point(11, 80)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl5.TabIndex = 2393
        Me.LabelControl5.Text = "Forma Pago :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl20.Location = New System.Drawing.Point(457, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl20.TabIndex = 2392
        Me.LabelControl20.Text = "Nro :"
        '
        'cboMotivo
        '
        Me.cboMotivo.Enabled = False
        Me.cboMotivo.EnterMoveNextControl = True
        Me.cboMotivo.Location = New System.Drawing.Point(92, 101)
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboMotivo.Properties.Appearance.Options.UseFont = True
        Me.cboMotivo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboMotivo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboMotivo.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboMotivo.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboMotivo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboMotivo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMotivo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODIGO_MOTIVO", "CODIGO_MOTIVO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MOTIVO", "MOTIVO")})
        Me.cboMotivo.Properties.DisplayMember = "MOTIVO"
        Me.cboMotivo.Properties.LookAndFeel.SkinName = "Blue"
        Me.cboMotivo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboMotivo.Properties.NullText = ""
        Me.cboMotivo.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboMotivo.Properties.ShowFooter = False
        Me.cboMotivo.Properties.ShowHeader = False
        Me.cboMotivo.Properties.ValidateOnEnterKey = True
        Me.cboMotivo.Properties.ValueMember = "CODIGO_MOTIVO"
        Me.cboMotivo.Size = New System.Drawing.Size(212, 22)
        Me.cboMotivo.TabIndex = 2381
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Enabled = False
        Me.LabelControl3.Location = New System.Drawing.Point(45, 103)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl3.TabIndex = 2391
        Me.LabelControl3.Text = "Motivo :"
        '
        'busAlmacen
        '
        Me.busAlmacen.Enabled = False
        Me.busAlmacen.EnterMoveNextControl = True
        Me.busAlmacen.Location = New System.Drawing.Point(388, 102)
        Me.busAlmacen.Name = "busAlmacen"
        Me.busAlmacen.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.busAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.Appearance.Options.UseBackColor = True
        Me.busAlmacen.Properties.Appearance.Options.UseFont = True
        Me.busAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.busAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.busAlmacen.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.busAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.busAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.busAlmacen.Properties.DisplayMember = "almacen"
        Me.busAlmacen.Properties.LookAndFeel.SkinName = "Blue"
        Me.busAlmacen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.busAlmacen.Properties.NullText = ""
        Me.busAlmacen.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.busAlmacen.Properties.ShowFooter = False
        Me.busAlmacen.Properties.ShowHeader = False
        Me.busAlmacen.Properties.ValidateOnEnterKey = True
        Me.busAlmacen.Properties.ValueMember = "idalmacen"
        Me.busAlmacen.Size = New System.Drawing.Size(190, 22)
        Me.busAlmacen.TabIndex = 2382
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Enabled = False
        Me.LabelControl7.Location = New System.Drawing.Point(27, 127)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl7.TabIndex = 2390
        Me.LabelControl7.Text = "Vendedor :"
        '
        'cboVendedor
        '
        Me.cboVendedor.ActivaLimpiarSinBusqueda = False
        Me.cboVendedor.Agregar = False
        Me.cboVendedor.Appearance.BackColor = System.Drawing.Color.Azure
        Me.cboVendedor.Appearance.Options.UseBackColor = True
        Me.cboVendedor.CargarTodo = True
        Me.cboVendedor.Codigo = Nothing
        Me.cboVendedor.Descripcion = Nothing
        Me.cboVendedor.Editar = False
        Me.cboVendedor.Enabled = False
        Me.cboVendedor.Filtro = Nothing
        Me.cboVendedor.Flag_Masivo = False
        Me.cboVendedor.Flag_Sede_Central = False
        Me.cboVendedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedor.Location = New System.Drawing.Point(92, 124)
        Me.cboVendedor.Modulo = TelviZo.BusinessEntities.General.eModulo.none
        Me.cboVendedor.Mostrar_Codigo = False
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Siguiente_Control = True
        Me.cboVendedor.Size = New System.Drawing.Size(213, 22)
        Me.cboVendedor.TabIndex = 2383
        Me.cboVendedor.Tabla = Nothing
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.VENDEDORES
        Me.cboVendedor.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Enabled = False
        Me.LabelControl4.Location = New System.Drawing.Point(319, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl4.TabIndex = 2389
        Me.LabelControl4.Text = "Serie :"
        '
        'txtNumero
        '
        Me.txtNumero.EditValue = 0
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(488, 2)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseBackColor = True
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumero.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumero.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNumero.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtNumero.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNumero.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Properties.DisplayFormat.FormatString = "f0"
        Me.txtNumero.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.Properties.EditFormat.FormatString = "f0"
        Me.txtNumero.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNumero.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumero.Properties.Mask.EditMask = "f0"
        Me.txtNumero.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumero.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNumero.Properties.MaxLength = 200
        Me.txtNumero.Size = New System.Drawing.Size(90, 22)
        Me.txtNumero.TabIndex = 2375
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTipoCambio.Enabled = False
        Me.txtTipoCambio.EnterMoveNextControl = True
        Me.txtTipoCambio.Location = New System.Drawing.Point(488, 26)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambio.Properties.DisplayFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.EditFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTipoCambio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTipoCambio.Properties.Mask.EditMask = "n4"
        Me.txtTipoCambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambio.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTipoCambio.Properties.MaxLength = 20
        Me.txtTipoCambio.Size = New System.Drawing.Size(89, 22)
        Me.txtTipoCambio.TabIndex = 2378
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Enabled = False
        Me.LabelControl1.Location = New System.Drawing.Point(453, 29)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl1.TabIndex = 2388
        Me.LabelControl1.Text = "T.C. :"
        '
        'cbSerie
        '
        Me.cbSerie.EnterMoveNextControl = True
        Me.cbSerie.Location = New System.Drawing.Point(360, 2)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.Appearance.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbSerie.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbSerie.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbSerie.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbSerie.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSerie.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("numero_serie", "numero_serie", 20, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("serie", "serie")})
        Me.cbSerie.Properties.DisplayMember = "serie"
        Me.cbSerie.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbSerie.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbSerie.Properties.NullText = ""
        Me.cbSerie.Properties.ShowFooter = False
        Me.cbSerie.Properties.ShowHeader = False
        Me.cbSerie.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbSerie.Properties.ValueMember = "numero_serie"
        Me.cbSerie.Size = New System.Drawing.Size(90, 22)
        Me.cbSerie.TabIndex = 2374
        '
        'lblAlmacen
        '
        Me.lblAlmacen.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmacen.Location = New System.Drawing.Point(326, 104)
        Me.lblAlmacen.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(59, 16)
        Me.lblAlmacen.TabIndex = 2387
        Me.lblAlmacen.Text = "Almacén :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Enabled = False
        Me.LabelControl2.Location = New System.Drawing.Point(45, 28)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 2385
        Me.LabelControl2.Text = "Fecha :"
        '
        'deFechaEmision
        '
        Me.deFechaEmision.EditValue = Nothing
        Me.deFechaEmision.Enabled = False
        Me.deFechaEmision.EnterMoveNextControl = True
        Me.deFechaEmision.Location = New System.Drawing.Point(92, 27)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEmision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEmision.Properties.Appearance.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deFechaEmision.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.deFechaEmision.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaEmision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEmision.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEmision.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaEmision.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaEmision.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaEmision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEmision.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEmision.Size = New System.Drawing.Size(90, 22)
        Me.deFechaEmision.TabIndex = 2376
        '
        'busDocumento
        '
        Me.busDocumento.ActivaLimpiarSinBusqueda = False
        Me.busDocumento.Agregar = False
        Me.busDocumento.CargarTodo = True
        Me.busDocumento.Codigo = Nothing
        Me.busDocumento.Descripcion = Nothing
        Me.busDocumento.Editar = False
        Me.busDocumento.Enabled = False
        Me.busDocumento.Filtro = Nothing
        Me.busDocumento.Flag_Masivo = False
        Me.busDocumento.Flag_Sede_Central = False
        Me.busDocumento.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busDocumento.Location = New System.Drawing.Point(92, 2)
        Me.busDocumento.Modulo = TelviZo.BusinessEntities.General.eModulo.none
        Me.busDocumento.Mostrar_Codigo = False
        Me.busDocumento.Name = "busDocumento"
        Me.busDocumento.Siguiente_Control = True
        Me.busDocumento.Size = New System.Drawing.Size(199, 22)
        Me.busDocumento.TabIndex = 2373
        Me.busDocumento.Tabla = Nothing
        Me.busDocumento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.DOCUMENTO_EMISION
        Me.busDocumento.VerRegistro = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Enabled = False
        Me.LabelControl8.Location = New System.Drawing.Point(16, 4)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl8.TabIndex = 2384
        Me.LabelControl8.Text = "Documento :"
        '
        'cbMoneda
        '
        Me.cbMoneda.Enabled = False
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(263, 26)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.cbMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cbMoneda.Properties.Appearance.Options.UseBackColor = True
        Me.cbMoneda.Properties.Appearance.Options.UseFont = True
        Me.cbMoneda.Properties.Appearance.Options.UseForeColor = True
        Me.cbMoneda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbMoneda.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMoneda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbMoneda.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbMoneda.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMoneda.Properties.NullText = ""
        Me.cbMoneda.Properties.ShowFooter = False
        Me.cbMoneda.Properties.ShowHeader = False
        Me.cbMoneda.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Size = New System.Drawing.Size(187, 22)
        Me.cbMoneda.TabIndex = 2377
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Enabled = False
        Me.LabelControl22.Location = New System.Drawing.Point(206, 29)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl22.TabIndex = 2386
        Me.LabelControl22.Text = "Moneda :"
        '
        'deFechaVencimiento
        '
        Me.deFechaVencimiento.EditValue = Nothing
        Me.deFechaVencimiento.EnterMoveNextControl = True
        Me.deFechaVencimiento.Location = New System.Drawing.Point(456, 77)
        Me.deFechaVencimiento.Name = "deFechaVencimiento"
        Me.deFechaVencimiento.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaVencimiento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaVencimiento.Properties.Appearance.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceReadOnly.Options.UseFont = True
    End Sub

End Class
