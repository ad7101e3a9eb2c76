Partial Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        ''
        '' txtDocOrigen.Properties
        ''
        Me.txtDocOrigen.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDocOrigen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocOrigen.Properties.Appearance.Options.UseBackColor = True
        Me.txtDocOrigen.Properties.Appearance.Options.UseFont = True
        Me.txtDocOrigen.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDocOrigen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDocOrigen.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDocOrigen.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDocOrigen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDocOrigen.Properties.MaxLength = 80
        Me.txtDocOrigen.Size = New System.Drawing.Size(107, 22)
        Me.txtDocOrigen.TabIndex = 555686
        ''
        '' chkSinInterface
        ''
        Me.chkSinInterface.EditValue = "N"
        Me.chkSinInterface.Location = New System.Drawing.Point(904, 113)
        Me.chkSinInterface.Name = "chkSinInterface"
        Me.chkSinInterface.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSinInterface.Properties.Appearance.Options.UseFont = True
        Me.chkSinInterface.Properties.Caption = "Sin Interface"
        Me.chkSinInterface.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkSinInterface.Properties.LookAndFeel.SkinName = "Black"
        Me.chkSinInterface.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkSinInterface.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSinInterface.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkSinInterface.Properties.ValueChecked = "S"
        Me.chkSinInterface.Properties.ValueUnchecked = "N"
        Me.chkSinInterface.Size = New System.Drawing.Size(117, 22)
        Me.chkSinInterface.TabIndex = 9
        ''
        '' txtSolicitante
        ''
        Me.txtSolicitante.Location = New System.Drawing.Point(1108, 11)
        Me.txtSolicitante.MenuManager = Me.BarManager1
        Me.txtSolicitante.Name = "txtSolicitante"
        Me.txtSolicitante.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSolicitante.Properties.MaxLength = 40
        Me.txtSolicitante.Size = New System.Drawing.Size(152, 20)
        Me.txtSolicitante.TabIndex = 4
        ''
        '' lblSolicitante
        ''
        Me.lblSolicitante.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSolicitante.Location = New System.Drawing.Point(538, 39)
        Me.lblSolicitante.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblSolicitante.Name = "lblSolicitante"
        Me.lblSolicitante.Size = New System.Drawing.Size(69, 16)
        Me.lblSolicitante.TabIndex = 555694
        Me.lblSolicitante.Text = "Solicitante :"
        ''
        '' busUsuario
        ''
        Me.busUsuario.ActivaLimpiarSinBusqueda = False
        Me.busUsuario.Agregar = False
        Me.busUsuario.CargarTodo = False
        Me.busUsuario.Codigo = Nothing
        Me.busUsuario.Descripcion = Nothing
        Me.busUsuario.Editar = False
        Me.busUsuario.Filtro = Nothing
        Me.busUsuario.Flag_Masivo = False
        Me.busUsuario.Flag_Sede_Central = False
        Me.busUsuario.Fuente = New System.Drawing.Font("Tahoma", 7.8!)
        Me.busUsuario.Location = New System.Drawing.Point(613, 38)
        Me.busUsuario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busUsuario.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras_Logistica
        Me.busUsuario.Mostrar_Codigo = False
        Me.busUsuario.Name = "busUsuario"
        Me.busUsuario.Siguiente_Control = True
        Me.busUsuario.Size = New System.Drawing.Size(285, 22)
        Me.busUsuario.TabIndex = 555701
        Me.busUsuario.Tabla = Nothing
        Me.busUsuario.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Grupo_Trabajo_Costos
        Me.busUsuario.VerRegistro = False
        ''
        '' busUsuarios
        ''
        Me.busUsuarios.ActivaLimpiarSinBusqueda = False
        Me.busUsuarios.Agregar = False
        Me.busUsuarios.CargarTodo = False
        Me.busUsuarios.Codigo = Nothing
        Me.busUsuarios.Descripcion = Nothing
        Me.busUsuarios.Editar = False
        Me.busUsuarios.Filtro = Nothing
        Me.busUsuarios.Flag_Masivo = False
        Me.busUsuarios.Flag_Sede_Central = False
        Me.busUsuarios.Fuente = New System.Drawing.Font("Tahoma", 7.8!)
        Me.busUsuarios.Location = New System.Drawing.Point(613, 36)
        Me.busUsuarios.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busUsuarios.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras_Logistica
        Me.busUsuarios.Mostrar_Codigo = False
        Me.busUsuarios.Name = "busUsuarios"
        Me.busUsuarios.Siguiente_Control = True
        Me.busUsuarios.Size = New System.Drawing.Size(285, 22)
        Me.busUsuarios.TabIndex = 555701
        Me.busUsuarios.Tabla = Nothing
        Me.busUsuarios.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Grupo_Trabajo_Costos
        Me.busUsuarios.VerRegistro = False
        Me.busUsuarios.Visible = False
        ''
        '' UC_Buscador_Nuevo1
        ''
        Me.UC_Buscador_Nuevo1.ActivaLimpiarSinBusqueda = False
        Me.UC_Buscador_Nuevo1.Agregar = False
        Me.UC_Buscador_Nuevo1.CargarTodo = False
        Me.UC_Buscador_Nuevo1.Codigo = Nothing
        Me.UC_Buscador_Nuevo1.Descripcion = Nothing
        Me.UC_Buscador_Nuevo1.Editar = False
        Me.UC_Buscador_Nuevo1.Filtro = Nothing
        Me.UC_Buscador_Nuevo1.Flag_Masivo = False
        Me.UC_Buscador_Nuevo1.Flag_Sede_Central = False
        Me.UC_Buscador_Nuevo1.Fuente = New System.Drawing.Font("Tahoma", 7.8!)
        Me.UC_Buscador_Nuevo1.Location = New System.Drawing.Point(613, 36)
        Me.UC_Buscador_Nuevo1.Margin = New System.Windows.Forms.Padding(20, 4, 3, 4)
        Me.UC_Buscador_Nuevo1.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras_Logistica
        Me.UC_Buscador_Nuevo1.Mostrar_Codigo = False
        Me.UC_Buscador_Nuevo1.Name = "UC_Buscador_Nuevo1"
        Me.UC_Buscador_Nuevo1.Siguiente_Control = True
        Me.UC_Buscador_Nuevo1.Size = New System.Drawing.Size(400, 22)
        Me.UC_Buscador_Nuevo1.TabIndex = 1
        Me.UC_Buscador_Nuevo1.Tabla = Nothing
        Me.UC_Buscador_Nuevo1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Grupo_Trabajo_Costos
        Me.UC_Buscador_Nuevo1.VerRegistro = False
        Me.UC_Buscador_Nuevo1.Visible = False
        ''
        '' cboAreaTrabajo
        ''
        Me.cboAreaTrabajo.ActivaLimpiarSinBusqueda = False
        Me.cboAreaTrabajo.Agregar = False
        Me.cboAreaTrabajo.CargarTodo = True
        Me.cboAreaTrabajo.Codigo = Nothing
        Me.cboAreaTrabajo.Descripcion = Nothing
        Me.cboAreaTrabajo.Editar = False
        Me.cboAreaTrabajo.Filtro = Nothing
        Me.cboAreaTrabajo.Flag_Masivo = False
        Me.cboAreaTrabajo.Flag_Sede_Central = False
        Me.cboAreaTrabajo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAreaTrabajo.Location = New System.Drawing.Point(391, 86)
        Me.cboAreaTrabajo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAreaTrabajo.Modulo = TelviZo.BusinessEntities.General.eModulo.Logistica
        Me.cboAreaTrabajo.Mostrar_Codigo = False
        Me.cboAreaTrabajo.Name = "cboAreaTrabajo"
        Me.cboAreaTrabajo.Siguiente_Control = True
        Me.cboAreaTrabajo.Size = New System.Drawing.Size(148, 22)
        Me.cboAreaTrabajo.TabIndex = 4
        Me.cboAreaTrabajo.Tabla = Nothing
        Me.cboAreaTrabajo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costo
        Me.cboAreaTrabajo.VerRegistro = False
        ''
        '' CCostos
        ''
        Me.CCostos.ActivaLimpiarSinBusqueda = False
        Me.CCostos.Agregar = False
        Me.CCostos.CargarTodo = True
        Me.CCostos.Codigo = Nothing
        Me.CCostos.Descripcion = Nothing
        Me.CCostos.Editar = False
        Me.CCostos.Filtro = Nothing
        Me.CCostos.Flag_Masivo = False
        Me.CCostos.Flag_Sede_Central = False
        Me.CCostos.Fuente = New System.Drawing.Font("Tahoma", 7.8!)
        Me.CCostos.Location = New System.Drawing.Point(1468, 112)
        Me.CCostos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CCostos.Modulo = TelviZo.BusinessEntities.General.eModulo.Logistica
        Me.CCostos.Mostrar_Codigo = False
        Me.CCostos.Name = "CCostos"
        Me.CCostos.Siguiente_Control = True
        Me.CCostos.Size = New System.Drawing.Size(38, 22)
        Me.CCostos.TabIndex = 555708
        Me.CCostos.Tabla = Nothing
        Me.CCostos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proyectos
        Me.CCostos.VerRegistro = False
        Me.CCostos.Visible = False
        ''
        '' chkComplementaria
        ''
        Me.chkComplementaria.EditValue = "N"
        Me.chkComplementaria.Location = New System.Drawing.Point(1213, 111)
        Me.chkComplementaria.Name = "chkComplementaria"
        Me.chkComplementaria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkComplementaria.Properties.Appearance.Options.UseFont = True
        Me.chkComplementaria.Properties.Caption = "Complementaria"
        Me.chkComplementaria.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkComplementaria.Properties.LookAndFeel.SkinName = "Black"
        Me.chkComplementaria.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkComplementaria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkComplementaria.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkComplementaria.Properties.ReadOnly = True
        Me.chkComplementaria.Properties.ValueChecked = "S"
        Me.chkComplementaria.Properties.ValueUnchecked = "N"
        Me.chkComplementaria.Size = New System.Drawing.Size(137, 22)
        Me.chkComplementaria.TabIndex = 555715
        Me.chkComplementaria.TabStop = False
        ''
        '' rgCosteoImportacion
        ''
        Me.rgCosteoImportacion.Location = New System.Drawing.Point(1259, 60)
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
        Me.rgCosteoImportacion.TabIndex = 555722
        Me.rgCosteoImportacion.Visible = False
        ''
        '' cbTipoEmbarque
        ''
        Me.cbTipoEmbarque.Location = New System.Drawing.Point(1265, 84)
        Me.cbTipoEmbarque.MenuManager = Me.BarManager1
        Me.cbTipoEmbarque.Name = "cbTipoEmbarque"
        Me.cbTipoEmbarque.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbTipoEmbarque.Properties.Appearance.Options.UseFont = True
        Me.cbTipoEmbarque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoEmbarque.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idtipo_embarque", "Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("concepto", "Concepto")})
        Me.cbTipoEmbarque.Properties.DisplayMember = "concepto"
        Me.cbTipoEmbarque.Properties.NullText = ""
        Me.cbTipoEmbarque.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cbTipoEmbarque.Properties.ShowFooter = False
        Me.cbTipoEmbarque.Properties.ShowHeader = False
        Me.cbTipoEmbarque.Properties.ShowLines = False
        Me.cbTipoEmbarque.Properties.ValueMember = "idtipo_embarque"
        Me.cbTipoEmbarque.Size = New System.Drawing.Size(177, 22)
        Me.cbTipoEmbarque.TabIndex = 555723
        Me.cbTipoEmbarque.Visible = False
        ''
        '' lblTipoembarque
        ''
        Me.lblTipoembarque.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoembarque.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTipoembarque.Location = New System.Drawing.Point(1193, 86)
        Me.lblTipoembarque.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTipoembarque.Name = "lblTipoembarque"
        Me.lblTipoembarque.Size = New System.Drawing.Size(67, 16)
        Me.lblTipoembarque.TabIndex = 555724
        Me.lblTipoembarque.Text = "Embarque :"
        Me.lblTipoembarque.Visible = False
        ''
        '' lblTipoCosteoImportacion
        ''
        Me.lblTipoCosteoImportacion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCosteoImportacion.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTipoCosteoImportacion.Location = New System.Drawing.Point(1183, 64)
        Me.lblTipoCosteoImportacion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTipoCosteoImportacion.Name = "lblTipoCosteoImportacion"
        Me.lblTipoCosteoImportacion.Size = New System.Drawing.Size(77, 16)
        Me.lblTipoCosteoImportacion.TabIndex = 555725
        Me.lblTipoCosteoImportacion.Text = "Tipo Costeo :"
        Me.lblTipoCosteoImportacion.Visible = False
        ''
        '' lblPorcentaje
        ''
        Me.lblPorcentaje.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcentaje.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPorcentaje.Location = New System.Drawing.Point(1356, 112)
        Me.lblPorcentaje.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPorcentaje.Name = "lblPorcentaje"
        Me.lblPorcentaje.Size = New System.Drawing.Size(14, 16)
        Me.lblPorcentaje.TabIndex = 555732
        Me.lblPorcentaje.Text = "18"
        Me.lblPorcentaje.Visible = False
        ''
        '' Tran_Orden_Compra_Edit
        ''
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1518, 619)
        Me.Controls.Add(Me.lblPorcentaje)
        Me.Controls.Add(Me.lblTipoCosteoImportacion)
        Me.Controls.Add(Me.lblTipoembarque)
        Me.Controls.Add(Me.cbTipoEmbarque)
        Me.Controls.Add(Me.rgCosteoImportacion)
        Me.Controls.Add(Me.chkComplementaria)
        Me.Controls.Add(Me.CCostos)
        Me.Controls.Add(Me.busUsuario)
        Me.Controls.Add(Me.lblSolicitante)
        Me.Controls.Add(Me.txtSolicitante)
        Me.Controls.Add(Me.chkSinInterface)
        Me.Controls.Add(Me.txtDocOrigen)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.rgFlagPreDistribuida)
        Me.Controls.Add(Me.btnCriterios)
        Me.Controls.Add(Me.txtPorcRetencion)
        Me.Controls.Add(Me.lblPorcRetencion)
        Me.Controls.Add(Me.txtImporteRetencion)
        Me.Controls.Add(Me.lblImporteRetención)
        Me.Controls.Add(Me.txtPercepcion)
        Me.Controls.Add(Me.lblPercepcion)
        Me.Controls.Add(Me.rgTipoDocumento)
        Me.Controls.Add(Me.cboMesesCC)
        Me.Controls.Add(Me.lblMesesCC)
        Me.Controls.Add(Me.lblProyecto)
        Me.Controls.Add(Me.cboProyecto)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.deFechaEntrega)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.cboAreaTrabajo)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtDescuentoTotal)
        Me.Controls.Add(Me.cboFormaPago)
        Me.Controls.Add(Me.txtNroRef)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtTitulo)
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.rgLocalExterior)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.txtImpuesto)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.txtDescuento)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtInafecto)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.busProveedor)
        Me.Controls.Add(Me.chIncluyeIGV)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.txtCondicionPago)
        Me.Controls.Add(Me.deFechaVencimiento)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Tran_Orden_Compra_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orden de Compra"
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chIncluyeIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInafecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondicionPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPartidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMaquinaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCuentaContable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgLocalExterior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuentoTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEntrega.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMesesCC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFlagPreDistribuida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.txtDocOrigen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSinInterface.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSolicitante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkComplementaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgCosteoImportacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoEmbarque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
