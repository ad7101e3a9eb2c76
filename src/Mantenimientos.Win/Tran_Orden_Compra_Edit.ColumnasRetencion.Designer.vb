Partial Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.GridColumn15.Caption = "idauditoria_proforma"
        Me.GridColumn15.FieldName = "idauditoria_proforma"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Width = 133
        Me.GridColumn16.Caption = "cantidad_atendida_solicitud"
        Me.GridColumn16.FieldName = "cantidad_atendida_solicitud"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Width = 172
        Me.GridColumn17.Caption = "cantidad_atendida_proforma"
        Me.GridColumn17.FieldName = "cantidad_atendida_proforma"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Width = 178
        Me.GridColumn18.Caption = "cantidad_solicitada"
        Me.GridColumn18.FieldName = "cantidad_solicitada"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Width = 122
        Me.GridColumn19.Caption = "cantidad_proformada"
        Me.GridColumn19.FieldName = "cantidad_proformada"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Width = 135
        '
        'colCantidadSolicitada
        '
        Me.colCantidadSolicitada.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidadSolicitada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidadSolicitada.Caption = "Cant. Solicitada"
        Me.colCantidadSolicitada.DisplayFormat.FormatString = "n4"
        Me.colCantidadSolicitada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadSolicitada.FieldName = "cantidad_oc_solicitada"
        Me.colCantidadSolicitada.GroupFormat.FormatString = "n4"
        Me.colCantidadSolicitada.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadSolicitada.Name = "colCantidadSolicitada"
        Me.colCantidadSolicitada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_oc_solicitada", "{0: #,#.0000}")})
        Me.colCantidadSolicitada.Width = 99
        '
        'colCantidadProformada
        '
        Me.colCantidadProformada.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidadProformada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidadProformada.Caption = "Cant. Proformada"
        Me.colCantidadProformada.DisplayFormat.FormatString = "n4"
        Me.colCantidadProformada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadProformada.FieldName = "cantidad_oc_proformada"
        Me.colCantidadProformada.GroupFormat.FormatString = "n4"
        Me.colCantidadProformada.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadProformada.Name = "colCantidadProformada"
        Me.colCantidadProformada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_oc_proformada", "{0: #,#.0000}")})
        Me.colCantidadProformada.Width = 111
        '
        'colCodigoCars
        '
        Me.colCodigoCars.Caption = "Cod. Cars"
        Me.colCodigoCars.FieldName = "codigo_barras"
        Me.colCodigoCars.Name = "colCodigoCars"
        Me.colCodigoCars.OptionsColumn.AllowEdit = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Cod. Proforma"
        Me.GridColumn5.FieldName = "idproforma"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 15
        '
        'colPartida
        '
        Me.colPartida.Caption = "Partida"
        Me.colPartida.ColumnEdit = Me.cboPartidas
        Me.colPartida.FieldName = "partida"
        Me.colPartida.Name = "colPartida"
        '
        'cboPartidas
        '
        Me.cboPartidas.AutoHeight = False
        Me.cboPartidas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPartidas.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("partida", "partida", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion")})
        Me.cboPartidas.DisplayMember = "descripcion"
        Me.cboPartidas.Name = "cboPartidas"
        Me.cboPartidas.ShowHeader = False
        Me.cboPartidas.ShowLines = False
        Me.cboPartidas.ShowPopupShadow = False
        Me.cboPartidas.ValueMember = "partida"
        '
        'colNombrePartida
        '
        Me.colNombrePartida.Caption = "Nombre Partida"
        Me.colNombrePartida.ColumnEdit = Me.cboPartidas
        Me.colNombrePartida.FieldName = "nombre_partida"
        Me.colNombrePartida.Name = "colNombrePartida"
        '
        'colCheckInafecto
        '
        Me.colCheckInafecto.Caption = "Inafecto"
        Me.colCheckInafecto.ColumnEdit = Me.chkFlag
        Me.colCheckInafecto.FieldName = "flag_inafecto"
        Me.colCheckInafecto.Name = "colCheckInafecto"
        Me.colCheckInafecto.Visible = True
        Me.colCheckInafecto.VisibleIndex = 9
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Datos Compl."
        Me.GridColumn10.ColumnEdit = Me.chkFlag
        Me.GridColumn10.FieldName = "flag_complementarios"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 16
        '
        'colCuentaContable
        '
        Me.colCuentaContable.Caption = "Cuenta Contable"
        Me.colCuentaContable.FieldName = "cuenta"
        Me.colCuentaContable.Name = "colCuentaContable"
        '
        'colMaquinaria
        '
        Me.colMaquinaria.Caption = "Maquinaria"
        Me.colMaquinaria.ColumnEdit = Me.cboMaquinaria
        Me.colMaquinaria.FieldName = "idmaquinaria"
        Me.colMaquinaria.Name = "colMaquinaria"
        '
        'cboMaquinaria
        '
        Me.cboMaquinaria.AutoHeight = False
        Me.cboMaquinaria.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMaquinaria.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmaquinaria", "Name9", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("maquinaria", "Name10")})
        Me.cboMaquinaria.DisplayMember = "maquinaria"
        Me.cboMaquinaria.Name = "cboMaquinaria"
        Me.cboMaquinaria.ShowFooter = False
        Me.cboMaquinaria.ShowHeader = False
        Me.cboMaquinaria.ShowLines = False
        Me.cboMaquinaria.ValueMember = "idmaquinaria"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Cant. Atendida"
        Me.GridColumn6.FieldName = "cantidad_atendida"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida", "{0:#,0.00}")})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 17
        '
        'colProyecto
        '
        Me.colProyecto.Caption = "Proyecto"
        Me.colProyecto.ColumnEdit = Me.cbProyecto
        Me.colProyecto.FieldName = "idproyecto"
        Me.colProyecto.Name = "colProyecto"
        Me.colProyecto.Visible = True
        Me.colProyecto.VisibleIndex = 18
        '
        'cbProyecto
        '
        Me.cbProyecto.AutoHeight = False
        Me.cbProyecto.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbProyecto.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("proyecto", "proyecto"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idproyecto", "idproyecto", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbProyecto.DisplayMember = "proyecto"
        Me.cbProyecto.Name = "cbProyecto"
        Me.cbProyecto.ValueMember = "idproyecto"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "idorden"
        Me.GridColumn11.FieldName = "idorden"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'pvp
        '
        Me.pvp.Caption = "PVP"
        Me.pvp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pvp.FieldName = "pvp"
        Me.pvp.Name = "pvp"
        Me.pvp.Visible = True
        Me.pvp.VisibleIndex = 7
        '
        'gm
        '
        Me.gm.Caption = "%GM"
        Me.gm.DisplayFormat.FormatString = "##.00 %"
        Me.gm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gm.FieldName = "gm"
        Me.gm.Name = "gm"
        Me.gm.Visible = True
        Me.gm.VisibleIndex = 8
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'cboCuentaContable
        '
        Me.cboCuentaContable.AutoHeight = False
        Me.cboCuentaContable.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCuentaContable.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cuenta", "Cuenta"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "Descripción")})
        Me.cboCuentaContable.DisplayMember = "cuenta"
        Me.cboCuentaContable.Name = "cboCuentaContable"
        Me.cboCuentaContable.NullText = ""
        Me.cboCuentaContable.ValueMember = "cuenta"
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-173, 179)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 186
        Me.cmdSalir.Text = "cmdSalir"
        '
        'rgLocalExterior
        '
        Me.rgLocalExterior.EditValue = "L"
        Me.rgLocalExterior.Location = New System.Drawing.Point(904, 60)
        Me.rgLocalExterior.MenuManager = Me.BarManager1
        Me.rgLocalExterior.Name = "rgLocalExterior"
        Me.rgLocalExterior.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgLocalExterior.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgLocalExterior.Properties.Appearance.Options.UseBackColor = True
        Me.rgLocalExterior.Properties.Appearance.Options.UseFont = True
        Me.rgLocalExterior.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgLocalExterior.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("L", "Local"), New DevExpress.XtraEditors.Controls.RadioGroupItem("E", "Exterior")})
        Me.rgLocalExterior.Size = New System.Drawing.Size(269, 22)
        Me.rgLocalExterior.TabIndex = 7
        '
        'lblTitulo
        '
        Me.lblTitulo.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTitulo.Location = New System.Drawing.Point(57, 89)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(39, 16)
        Me.lblTitulo.TabIndex = 555570
        Me.lblTitulo.Text = "Titulo :"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New System.Drawing.Point(97, 87)
        Me.txtTitulo.MenuManager = Me.BarManager1
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTitulo.Properties.MaxLength = 40
        Me.txtTitulo.Size = New System.Drawing.Size(172, 20)
        Me.txtTitulo.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Location = New System.Drawing.Point(566, 89)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl7.TabIndex = 555578
        Me.LabelControl7.Text = "N° Ref :"
        '
        'txtNroRef
        '
        Me.txtNroRef.Location = New System.Drawing.Point(613, 86)
        Me.txtNroRef.MenuManager = Me.BarManager1
        Me.txtNroRef.Name = "txtNroRef"
        Me.txtNroRef.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNroRef.Properties.MaxLength = 40
        Me.txtNroRef.Size = New System.Drawing.Size(285, 20)
        Me.txtNroRef.TabIndex = 11
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.Enabled = False
        Me.XtraGridBlending1.GridControl = Me.gcDetalle
        '
        'cboFormaPago
        '
        Me.cboFormaPago.ActivaLimpiarSinBusqueda = False
        Me.cboFormaPago.Agregar = False
        Me.cboFormaPago.CargarTodo = True
        Me.cboFormaPago.Codigo = Nothing
        Me.cboFormaPago.Descripcion = Nothing
        Me.cboFormaPago.Editar = False
        Me.cboFormaPago.Filtro = Nothing
        Me.cboFormaPago.Flag_Masivo = False
        Me.cboFormaPago.Flag_Sede_Central = False
        Me.cboFormaPago.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboFormaPago.Location = New System.Drawing.Point(97, 61)
        Me.cboFormaPago.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboFormaPago.Modulo = TelviZo.BusinessEntities.General.eModulo.Logistica
        Me.cboFormaPago.Mostrar_Codigo = False
        Me.cboFormaPago.Name = "cboFormaPago"
        Me.cboFormaPago.Siguiente_Control = True
        Me.cboFormaPago.Size = New System.Drawing.Size(329, 22)
        Me.cboFormaPago.TabIndex = 2
        Me.cboFormaPago.Tabla = Nothing
        Me.cboFormaPago.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Forma_Pago
        Me.cboFormaPago.VerRegistro = False
        '
        'txtDescuentoTotal
        '
        Me.txtDescuentoTotal.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.txtDescuentoTotal.EditValue = "0.00"
        Me.txtDescuentoTotal.EnterMoveNextControl = True
        Me.txtDescuentoTotal.Location = New System.Drawing.Point(12, 558)
        Me.txtDescuentoTotal.Name = "txtDescuentoTotal"
        Me.txtDescuentoTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtDescuentoTotal.Properties.Appearance.Options.UseFont = True
        Me.txtDescuentoTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescuentoTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDescuentoTotal.Properties.Mask.EditMask = "f"
        Me.txtDescuentoTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDescuentoTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDescuentoTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtDescuentoTotal.TabIndex = 13
        Me.txtDescuentoTotal.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(27, 541)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl3.TabIndex = 555594
        Me.LabelControl3.Text = "Dscto Total"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl8.Location = New System.Drawing.Point(291, 89)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl8.TabIndex = 555602
        Me.LabelControl8.Text = "Area Trabajo :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Location = New System.Drawing.Point(721, 12)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl4.TabIndex = 555610
        Me.LabelControl4.Text = "F. Entrega :"
        '
        'deFechaEntrega
        '
        Me.deFechaEntrega.EditValue = Nothing
        Me.deFechaEntrega.EnterMoveNextControl = True
        Me.deFechaEntrega.Location = New System.Drawing.Point(793, 10)
        Me.deFechaEntrega.Name = "deFechaEntrega"
        Me.deFechaEntrega.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEntrega.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.deFechaEntrega.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEntrega.Properties.Appearance.Options.UseBackColor = True
        Me.deFechaEntrega.Properties.Appearance.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaEntrega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEntrega.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEntrega.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaEntrega.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaEntrega.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaEntrega.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEntrega.Properties.ReadOnly = True
        Me.deFechaEntrega.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEntrega.Size = New System.Drawing.Size(90, 22)
        Me.deFechaEntrega.TabIndex = 555609
        '
        'cboProyecto
        '
        Me.cboProyecto.ActivaLimpiarSinBusqueda = False
        Me.cboProyecto.Agregar = False
        Me.cboProyecto.CargarTodo = True
        Me.cboProyecto.Codigo = Nothing
        Me.cboProyecto.Descripcion = Nothing
        Me.cboProyecto.Editar = False
        Me.cboProyecto.Filtro = Nothing
        Me.cboProyecto.Flag_Masivo = False
        Me.cboProyecto.Flag_Sede_Central = False
        Me.cboProyecto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProyecto.Location = New System.Drawing.Point(1382, 84)
        Me.cboProyecto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProyecto.Modulo = TelviZo.BusinessEntities.General.eModulo.Logistica
        Me.cboProyecto.Mostrar_Codigo = False
        Me.cboProyecto.Name = "cboProyecto"
        Me.cboProyecto.Siguiente_Control = True
        Me.cboProyecto.Size = New System.Drawing.Size(124, 22)
        Me.cboProyecto.TabIndex = 555617
        Me.cboProyecto.Tabla = Nothing
        Me.cboProyecto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proyecto
        Me.cboProyecto.VerRegistro = False
        Me.cboProyecto.Visible = False
        '
        'lblProyecto
        '
        Me.lblProyecto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProyecto.Location = New System.Drawing.Point(1414, 64)
        Me.lblProyecto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(92, 16)
        Me.lblProyecto.TabIndex = 555618
        Me.lblProyecto.Text = "Proyecto/Obra :"
        Me.lblProyecto.Visible = False
        '
        'lblMesesCC
        '
        Me.lblMesesCC.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMesesCC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMesesCC.Location = New System.Drawing.Point(1356, 13)
        Me.lblMesesCC.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblMesesCC.Name = "lblMesesCC"
        Me.lblMesesCC.Size = New System.Drawing.Size(108, 16)
        Me.lblMesesCC.TabIndex = 555625
        Me.lblMesesCC.Text = "Mes presupuesto :"
        Me.lblMesesCC.Visible = False
        '
        'cboMesesCC
        '
        Me.cboMesesCC.Location = New System.Drawing.Point(1468, 12)
        Me.cboMesesCC.MenuManager = Me.BarManager1
        Me.cboMesesCC.Name = "cboMesesCC"
        Me.cboMesesCC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboMesesCC.Properties.Appearance.Options.UseFont = True
        Me.cboMesesCC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMesesCC.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmes", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("mes", "Name2")})
        Me.cboMesesCC.Properties.DisplayMember = "mes"
        Me.cboMesesCC.Properties.NullText = ""
        Me.cboMesesCC.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboMesesCC.Properties.ShowFooter = False
        Me.cboMesesCC.Properties.ShowHeader = False
        Me.cboMesesCC.Properties.ShowLines = False
        Me.cboMesesCC.Properties.ValueMember = "idmes"
        Me.cboMesesCC.Size = New System.Drawing.Size(153, 22)
        Me.cboMesesCC.TabIndex = 12
        Me.cboMesesCC.Visible = False
        '
        'rgTipoDocumento
        '
        Me.rgTipoDocumento.EditValue = "013"
        Me.rgTipoDocumento.Location = New System.Drawing.Point(904, 83)
        Me.rgTipoDocumento.MenuManager = Me.BarManager1
        Me.rgTipoDocumento.Name = "rgTipoDocumento"
        Me.rgTipoDocumento.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoDocumento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgTipoDocumento.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoDocumento.Properties.Appearance.Options.UseFont = True
        Me.rgTipoDocumento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoDocumento.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("013", "Orden de Compra"), New DevExpress.XtraEditors.Controls.RadioGroupItem("023", "Orden de Servicio")})
        Me.rgTipoDocumento.Size = New System.Drawing.Size(269, 22)
        Me.rgTipoDocumento.TabIndex = 8
        '
        'txtPercepcion
        '
        Me.txtPercepcion.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.txtPercepcion.EditValue = ""
        Me.txtPercepcion.EnterMoveNextControl = True
        Me.txtPercepcion.Location = New System.Drawing.Point(542, 558)
        Me.txtPercepcion.Name = "txtPercepcion"
        Me.txtPercepcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtPercepcion.Properties.Appearance.Options.UseFont = True
        Me.txtPercepcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPercepcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPercepcion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPercepcion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercepcion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPercepcion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPercepcion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPercepcion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPercepcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPercepcion.Properties.DisplayFormat.FormatString = "n"
        Me.txtPercepcion.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPercepcion.Properties.EditFormat.FormatString = "n"
        Me.txtPercepcion.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPercepcion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPercepcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPercepcion.Properties.Mask.EditMask = "n"
        Me.txtPercepcion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPercepcion.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPercepcion.Properties.MaxLength = 20
        Me.txtPercepcion.Size = New System.Drawing.Size(100, 22)
        Me.txtPercepcion.TabIndex = 555640
        Me.txtPercepcion.TabStop = False
        '
        'lblPercepcion
        '
        Me.lblPercepcion.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.lblPercepcion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercepcion.Location = New System.Drawing.Point(556, 542)
        Me.lblPercepcion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPercepcion.Name = "lblPercepcion"
        Me.lblPercepcion.Size = New System.Drawing.Size(72, 16)
        Me.lblPercepcion.TabIndex = 555639
        Me.lblPercepcion.Text = "Percepción"
        '
        'txtPorcRetencion
        '
        Me.txtPorcRetencion.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtPorcRetencion.EditValue = ""
        Me.txtPorcRetencion.EnterMoveNextControl = True
        Me.txtPorcRetencion.Location = New System.Drawing.Point(1358, 558)
        Me.txtPorcRetencion.Name = "txtPorcRetencion"
        Me.txtPorcRetencion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.txtPorcRetencion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcRetencion.Properties.Appearance.Options.UseBackColor = True
        Me.txtPorcRetencion.Properties.Appearance.Options.UseFont = True
        Me.txtPorcRetencion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorcRetencion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcRetencion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtPorcRetencion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcRetencion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPorcRetencion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPorcRetencion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPorcRetencion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcRetencion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPorcRetencion.Properties.DisplayFormat.FormatString = "n"
        Me.txtPorcRetencion.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorcRetencion.Properties.EditFormat.FormatString = "n"
        Me.txtPorcRetencion.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorcRetencion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPorcRetencion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPorcRetencion.Properties.Mask.EditMask = "n"
        Me.txtPorcRetencion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcRetencion.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPorcRetencion.Properties.MaxLength = 20
        Me.txtPorcRetencion.Size = New System.Drawing.Size(44, 22)
        Me.txtPorcRetencion.TabIndex = 555650
        Me.txtPorcRetencion.TabStop = False
        Me.txtPorcRetencion.Visible = False
        '
        'lblPorcRetencion
        '
        Me.lblPorcRetencion.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.lblPorcRetencion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcRetencion.Location = New System.Drawing.Point(1373, 542)
        Me.lblPorcRetencion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPorcRetencion.Name = "lblPorcRetencion"
        Me.lblPorcRetencion.Size = New System.Drawing.Size(10, 16)
        Me.lblPorcRetencion.TabIndex = 555649
        Me.lblPorcRetencion.Text = "%"
        Me.lblPorcRetencion.Visible = False
        '
        'txtImporteRetencion
        '
        Me.txtImporteRetencion.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtImporteRetencion.EditValue = ""
        Me.txtImporteRetencion.EnterMoveNextControl = True
        Me.txtImporteRetencion.Location = New System.Drawing.Point(1406, 558)
        Me.txtImporteRetencion.Name = "txtImporteRetencion"
        Me.txtImporteRetencion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.txtImporteRetencion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteRetencion.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteRetencion.Properties.Appearance.Options.UseFont = True
        Me.txtImporteRetencion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporteRetencion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteRetencion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtImporteRetencion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteRetencion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtImporteRetencion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtImporteRetencion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtImporteRetencion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteRetencion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteRetencion.Properties.DisplayFormat.FormatString = "n"
        Me.txtImporteRetencion.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteRetencion.Properties.EditFormat.FormatString = "n"
        Me.txtImporteRetencion.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteRetencion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtImporteRetencion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImporteRetencion.Properties.Mask.EditMask = "n"
        Me.txtImporteRetencion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteRetencion.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImporteRetencion.Properties.MaxLength = 20
        Me.txtImporteRetencion.Size = New System.Drawing.Size(100, 22)
        Me.txtImporteRetencion.TabIndex = 555648
        Me.txtImporteRetencion.TabStop = False
        Me.txtImporteRetencion.Visible = False
        '
        'lblImporteRetención
        '
        Me.lblImporteRetención.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.lblImporteRetención.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporteRetención.Location = New System.Drawing.Point(1419, 542)
        Me.lblImporteRetención.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblImporteRetención.Name = "lblImporteRetención"
        Me.lblImporteRetención.Size = New System.Drawing.Size(64, 16)
        Me.lblImporteRetención.TabIndex = 555647
        Me.lblImporteRetención.Text = "Retención"
        Me.lblImporteRetención.Visible = False
        '
        'btnCriterios
        '
        Me.btnCriterios.Location = New System.Drawing.Point(1270, 10)
        Me.btnCriterios.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.btnCriterios.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCriterios.Name = "btnCriterios"
        Me.btnCriterios.Size = New System.Drawing.Size(75, 23)
        Me.btnCriterios.TabIndex = 555657
        Me.btnCriterios.Text = "Criterios"
        Me.btnCriterios.Visible = False
        '
        'rgFlagPreDistribuida
        '
        Me.rgFlagPreDistribuida.AutoSizeInLayoutControl = True
        Me.rgFlagPreDistribuida.EditValue = "N"
        Me.rgFlagPreDistribuida.Location = New System.Drawing.Point(904, 36)
        Me.rgFlagPreDistribuida.MenuManager = Me.BarManager1
        Me.rgFlagPreDistribuida.Name = "rgFlagPreDistribuida"
        Me.rgFlagPreDistribuida.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFlagPreDistribuida.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgFlagPreDistribuida.Properties.Appearance.Options.UseBackColor = True
        Me.rgFlagPreDistribuida.Properties.Appearance.Options.UseFont = True
        Me.rgFlagPreDistribuida.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFlagPreDistribuida.Properties.Columns = 2
        Me.rgFlagPreDistribuida.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Simple"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Pre-Distribuida")})
        Me.rgFlagPreDistribuida.Size = New System.Drawing.Size(269, 22)
        Me.rgFlagPreDistribuida.TabIndex = 6
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GridSplitContainer1.Grid = Me.gcDetalle
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 139)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcDetalle)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1518, 395)
        Me.GridSplitContainer1.TabIndex = 555671
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Location = New System.Drawing.Point(892, 13)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl1.TabIndex = 555678
        Me.LabelControl1.Text = "F. Vencimiento :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl9.Location = New System.Drawing.Point(745, 114)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl9.TabIndex = 555685
        Me.LabelControl9.Text = "Origen :"
        '
        'txtDocOrigen
        '
        Me.txtDocOrigen.EditValue = ""
        Me.txtDocOrigen.Enabled = False
        Me.txtDocOrigen.EnterMoveNextControl = True
        Me.txtDocOrigen.Location = New System.Drawing.Point(791, 111)
        Me.txtDocOrigen.Name = "txtDocOrigen"
    End Sub

End Class
