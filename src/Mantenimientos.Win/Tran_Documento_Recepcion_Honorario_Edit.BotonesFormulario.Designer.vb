Imports DevExpress.XtraEditors

Partial Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Documento_Recepcion_Honorario_Edit))
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl21.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl21.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl21.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl21.Location = New System.Drawing.Point(7, 330)
        Me.LabelControl21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl21.TabIndex = 237
        Me.LabelControl21.Text = "Neto a Pagar :"
        Me.LabelControl21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnRechazar
        '
        Me.btnRechazar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnRechazar.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRechazar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnRechazar.Appearance.Options.UseFont = True
        Me.btnRechazar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnRechazar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnRechazar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnRechazar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnRechazar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnRechazar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnRechazar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRechazar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnRechazar.Location = New System.Drawing.Point(358, 317)
        Me.btnRechazar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnRechazar.Name = "btnRechazar"
        Me.btnRechazar.Size = New System.Drawing.Size(210, 40)
        Me.btnRechazar.TabIndex = 241
        Me.btnRechazar.TabStop = False
        Me.btnRechazar.Text = "Rechazar Documento"
        Me.btnRechazar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnRechazar.Visible = False
        '
        'btnProcesar
        '
        Me.btnProcesar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnProcesar.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcesar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnProcesar.Appearance.Options.UseFont = True
        Me.btnProcesar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnProcesar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnProcesar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnProcesar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnProcesar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnProcesar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnProcesar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnProcesar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnProcesar.Location = New System.Drawing.Point(358, 271)
        Me.btnProcesar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnProcesar.Name = "btnProcesar"
        Me.btnProcesar.Size = New System.Drawing.Size(210, 40)
        Me.btnProcesar.TabIndex = 240
        Me.btnProcesar.TabStop = False
        Me.btnProcesar.Text = "Aprobar Documento"
        Me.btnProcesar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnProcesar.Visible = False
        '
        'btnExtornar
        '
        Me.btnExtornar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnExtornar.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExtornar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnExtornar.Appearance.Options.UseFont = True
        Me.btnExtornar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnExtornar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnExtornar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnExtornar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnExtornar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnExtornar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnExtornar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnExtornar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnExtornar.Location = New System.Drawing.Point(358, 317)
        Me.btnExtornar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnExtornar.Name = "btnExtornar"
        Me.btnExtornar.Size = New System.Drawing.Size(210, 40)
        Me.btnExtornar.TabIndex = 243
        Me.btnExtornar.TabStop = False
        Me.btnExtornar.Text = "Extornar Documento"
        Me.btnExtornar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnExtornar.Visible = False
        '
        'btnReEnviar
        '
        Me.btnReEnviar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnReEnviar.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReEnviar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnReEnviar.Appearance.Options.UseFont = True
        Me.btnReEnviar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnReEnviar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnReEnviar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnReEnviar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnReEnviar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnReEnviar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnReEnviar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnReEnviar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnReEnviar.Location = New System.Drawing.Point(358, 317)
        Me.btnReEnviar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnReEnviar.Name = "btnReEnviar"
        Me.btnReEnviar.Size = New System.Drawing.Size(210, 40)
        Me.btnReEnviar.TabIndex = 245
        Me.btnReEnviar.TabStop = False
        Me.btnReEnviar.Text = "Re-Enviar Documento"
        Me.btnReEnviar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnReEnviar.Visible = False
        '
        'btnProveedor
        '
        Me.btnProveedor.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnProveedor.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnProveedor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnProveedor.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnProveedor.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnProveedor.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnProveedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnProveedor.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnProveedor.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnProveedor.Image = CType(resources.GetObject("btnProveedor.Image"), System.Drawing.Image)
        Me.btnProveedor.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnProveedor.Location = New System.Drawing.Point(540, 37)
        Me.btnProveedor.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnProveedor.Name = "btnProveedor"
        Me.btnProveedor.Size = New System.Drawing.Size(28, 28)
        Me.btnProveedor.TabIndex = 253
        Me.btnProveedor.TabStop = False
        Me.btnProveedor.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'busProyecto
        '
        Me.busProyecto.Agregar = False
        Me.busProyecto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.busProyecto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.busProyecto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.busProyecto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.busProyecto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.busProyecto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.busProyecto.CargarTodo = True
        Me.busProyecto.Codigo = Nothing
        Me.busProyecto.Descripcion = Nothing
        Me.busProyecto.Editar = False
        Me.busProyecto.Filtro = Nothing
        Me.busProyecto.Flag_Masivo = False
        Me.busProyecto.Flag_Sede_Central = False
        Me.busProyecto.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busProyecto.Location = New System.Drawing.Point(302, 209)
        Me.busProyecto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.busProyecto.Modulo = TelviZo.BusinessEntities.General.eModulo.Tesoreria
        Me.busProyecto.Mostrar_Codigo = False
        Me.busProyecto.Name = "busProyecto"
        Me.busProyecto.Siguiente_Control = True
        Me.busProyecto.Size = New System.Drawing.Size(266, 22)
        Me.busProyecto.TabIndex = 10
        Me.busProyecto.Tabla = Nothing
        Me.busProyecto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Tes_ProyectoPresupuesto
        Me.busProyecto.VerRegistro = False
        '
        'lbProyecto
        '
        Me.lbProyecto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbProyecto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProyecto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbProyecto.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbProyecto.Appearance.Options.UseFont = True
        Me.lbProyecto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbProyecto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbProyecto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbProyecto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbProyecto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbProyecto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbProyecto.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbProyecto.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbProyecto.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbProyecto.Location = New System.Drawing.Point(235, 212)
        Me.lbProyecto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbProyecto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbProyecto.Name = "lbProyecto"
        Me.lbProyecto.Size = New System.Drawing.Size(60, 16)
        Me.lbProyecto.TabIndex = 257
        Me.lbProyecto.Text = "Proyecto :"
        Me.lbProyecto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbPeriodo
        '
        Me.lbPeriodo.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbPeriodo.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbPeriodo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbPeriodo.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPeriodo.Appearance.Options.UseFont = True
        Me.lbPeriodo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbPeriodo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbPeriodo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbPeriodo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbPeriodo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbPeriodo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbPeriodo.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbPeriodo.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbPeriodo.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbPeriodo.Location = New System.Drawing.Point(347, 128)
        Me.lbPeriodo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbPeriodo.Margin = New System.Windows.Forms.Padding(2)
        Me.lbPeriodo.Name = "lbPeriodo"
        Me.lbPeriodo.Size = New System.Drawing.Size(52, 16)
        Me.lbPeriodo.TabIndex = 265
        Me.lbPeriodo.Text = "Periodo :"
        Me.lbPeriodo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbPeriodo.Visible = False
        '
        'busCentroCostos
        '
        Me.busCentroCostos.Agregar = False
        Me.busCentroCostos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.busCentroCostos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.busCentroCostos.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.busCentroCostos.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.busCentroCostos.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.busCentroCostos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.busCentroCostos.CargarTodo = True
        Me.busCentroCostos.Codigo = Nothing
        Me.busCentroCostos.Descripcion = Nothing
        Me.busCentroCostos.Editar = False
        Me.busCentroCostos.Enabled = False
        Me.busCentroCostos.Filtro = Nothing
        Me.busCentroCostos.Flag_Masivo = False
        Me.busCentroCostos.Flag_Sede_Central = False
        Me.busCentroCostos.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busCentroCostos.Location = New System.Drawing.Point(105, 237)
        Me.busCentroCostos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.busCentroCostos.Modulo = TelviZo.BusinessEntities.General.eModulo.Tesoreria
        Me.busCentroCostos.Mostrar_Codigo = True
        Me.busCentroCostos.Name = "busCentroCostos"
        Me.busCentroCostos.Siguiente_Control = True
        Me.busCentroCostos.Size = New System.Drawing.Size(463, 22)
        Me.busCentroCostos.TabIndex = 11
        Me.busCentroCostos.Tabla = Nothing
        Me.busCentroCostos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Com_CentroCostos
        Me.busCentroCostos.VerRegistro = False
        '
        'lbCC
        '
        Me.lbCC.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbCC.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCC.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbCC.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbCC.Appearance.Options.UseFont = True
        Me.lbCC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbCC.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbCC.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbCC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbCC.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbCC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbCC.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbCC.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbCC.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbCC.Location = New System.Drawing.Point(32, 240)
        Me.lbCC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbCC.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbCC.Name = "lbCC"
        Me.lbCC.Size = New System.Drawing.Size(66, 16)
        Me.lbCC.TabIndex = 271
        Me.lbCC.Text = "C. Costos :"
        Me.lbCC.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        'Tran_Documento_Recepcion_Honorario_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(580, 400)
        Me.Controls.Add(Me.busCentroCostos)
        Me.Controls.Add(Me.lbCC)
        Me.Controls.Add(Me.cbMes)
        Me.Controls.Add(Me.spAnio)
        Me.Controls.Add(Me.lbPeriodo)
        Me.Controls.Add(Me.busProyecto)
        Me.Controls.Add(Me.lbProyecto)
        Me.Controls.Add(Me.btnProveedor)
        Me.Controls.Add(Me.btnReEnviar)
        Me.Controls.Add(Me.btnExtornar)
        Me.Controls.Add(Me.btnRechazar)
        Me.Controls.Add(Me.btnProcesar)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.txtNetoPagar)
        Me.Controls.Add(Me.txtNumeroDocumento)
        Me.Controls.Add(Me.txtSerieDocumento)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.busDocumento)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtImpRenta)
        Me.Controls.Add(Me.txtPorcRetencion)
        Me.Controls.Add(Me.busPartida)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.chRetencion)
        Me.Controls.Add(Me.busProveedor)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl12)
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
        Me.Name = "Tran_Documento_Recepcion_Honorario_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recepcion del Doc. Honorario"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpRenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerieDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNetoPagar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
