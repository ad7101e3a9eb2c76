<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysParametrosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPeriodo = New DevExpress.XtraEditors.TextEdit()
        Me.txtTasaRenta4ta = New DevExpress.XtraEditors.TextEdit()
        Me.txtUIT = New DevExpress.XtraEditors.TextEdit()
        Me.txtTasaIGV = New DevExpress.XtraEditors.TextEdit()
        Me.txtMes = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTasaRentecionIGV = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBaseRetencionIGV = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTasaITF = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBasePercepcion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcPercepcion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcPercepcionAgente = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTasaRenta4ta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTasaIGV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTasaRentecionIGV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaseRetencionIGV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTasaITF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBasePercepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcPercepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcPercepcionAgente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 6
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Caption = "Parámetros"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(350, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 337)
        Me.barDockControlBottom.Size = New System.Drawing.Size(350, 33)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 309)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(350, 28)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 309)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(115, 95)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(57, 14)
        Me.LabelControl3.TabIndex = 42
        Me.LabelControl3.Text = "Tasa IGV :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(143, 68)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl2.TabIndex = 39
        Me.LabelControl2.Text = "Mes :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(123, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(49, 14)
        Me.LabelControl1.TabIndex = 36
        Me.LabelControl1.Text = "Periodo :"
        '
        'txtPeriodo
        '
        Me.txtPeriodo.Location = New System.Drawing.Point(178, 40)
        Me.txtPeriodo.MenuManager = Me.BarManager1
        Me.txtPeriodo.Name = "txtPeriodo"
        Me.txtPeriodo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPeriodo.Properties.Mask.EditMask = "n"
        Me.txtPeriodo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPeriodo.Size = New System.Drawing.Size(87, 20)
        Me.txtPeriodo.TabIndex = 35
        '
        'txtTasaRenta4ta
        '
        Me.txtTasaRenta4ta.Location = New System.Drawing.Point(178, 144)
        Me.txtTasaRenta4ta.MenuManager = Me.BarManager1
        Me.txtTasaRenta4ta.Name = "txtTasaRenta4ta"
        Me.txtTasaRenta4ta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTasaRenta4ta.Properties.Mask.EditMask = "n"
        Me.txtTasaRenta4ta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTasaRenta4ta.Size = New System.Drawing.Size(87, 20)
        Me.txtTasaRenta4ta.TabIndex = 54
        '
        'txtUIT
        '
        Me.txtUIT.Location = New System.Drawing.Point(178, 118)
        Me.txtUIT.MenuManager = Me.BarManager1
        Me.txtUIT.Name = "txtUIT"
        Me.txtUIT.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUIT.Properties.Mask.EditMask = "n"
        Me.txtUIT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtUIT.Size = New System.Drawing.Size(87, 20)
        Me.txtUIT.TabIndex = 55
        '
        'txtTasaIGV
        '
        Me.txtTasaIGV.Location = New System.Drawing.Point(178, 92)
        Me.txtTasaIGV.MenuManager = Me.BarManager1
        Me.txtTasaIGV.Name = "txtTasaIGV"
        Me.txtTasaIGV.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTasaIGV.Properties.Mask.EditMask = "n"
        Me.txtTasaIGV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTasaIGV.Size = New System.Drawing.Size(87, 20)
        Me.txtTasaIGV.TabIndex = 56
        '
        'txtMes
        '
        Me.txtMes.Location = New System.Drawing.Point(178, 66)
        Me.txtMes.MenuManager = Me.BarManager1
        Me.txtMes.Name = "txtMes"
        Me.txtMes.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMes.Properties.Mask.EditMask = "n"
        Me.txtMes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMes.Size = New System.Drawing.Size(87, 20)
        Me.txtMes.TabIndex = 57
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Location = New System.Drawing.Point(78, 147)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl7.TabIndex = 61
        Me.LabelControl7.Text = "Tasa Renta 4Ta :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Location = New System.Drawing.Point(144, 121)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl8.TabIndex = 62
        Me.LabelControl8.Text = "UIT :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(49, 173)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(123, 14)
        Me.LabelControl9.TabIndex = 64
        Me.LabelControl9.Text = "Tasa Rentención IGV :"
        '
        'txtTasaRentecionIGV
        '
        Me.txtTasaRentecionIGV.Location = New System.Drawing.Point(178, 170)
        Me.txtTasaRentecionIGV.MenuManager = Me.BarManager1
        Me.txtTasaRentecionIGV.Name = "txtTasaRentecionIGV"
        Me.txtTasaRentecionIGV.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTasaRentecionIGV.Properties.Mask.EditMask = "n"
        Me.txtTasaRentecionIGV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTasaRentecionIGV.Size = New System.Drawing.Size(87, 20)
        Me.txtTasaRentecionIGV.TabIndex = 63
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(49, 199)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(123, 14)
        Me.LabelControl4.TabIndex = 66
        Me.LabelControl4.Text = "Base Rentención IGV :"
        '
        'txtBaseRetencionIGV
        '
        Me.txtBaseRetencionIGV.Location = New System.Drawing.Point(178, 196)
        Me.txtBaseRetencionIGV.MenuManager = Me.BarManager1
        Me.txtBaseRetencionIGV.Name = "txtBaseRetencionIGV"
        Me.txtBaseRetencionIGV.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBaseRetencionIGV.Properties.Mask.EditMask = "n"
        Me.txtBaseRetencionIGV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBaseRetencionIGV.Size = New System.Drawing.Size(87, 20)
        Me.txtBaseRetencionIGV.TabIndex = 65
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(117, 225)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(55, 14)
        Me.LabelControl5.TabIndex = 68
        Me.LabelControl5.Text = "Tasa ITF :"
        '
        'txtTasaITF
        '
        Me.txtTasaITF.Location = New System.Drawing.Point(178, 222)
        Me.txtTasaITF.MenuManager = Me.BarManager1
        Me.txtTasaITF.Name = "txtTasaITF"
        Me.txtTasaITF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTasaITF.Properties.Mask.EditMask = "n"
        Me.txtTasaITF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTasaITF.Size = New System.Drawing.Size(87, 20)
        Me.txtTasaITF.TabIndex = 67
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(75, 251)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(97, 14)
        Me.LabelControl6.TabIndex = 70
        Me.LabelControl6.Text = "Base Percepción :"
        '
        'txtBasePercepcion
        '
        Me.txtBasePercepcion.Location = New System.Drawing.Point(178, 248)
        Me.txtBasePercepcion.MenuManager = Me.BarManager1
        Me.txtBasePercepcion.Name = "txtBasePercepcion"
        Me.txtBasePercepcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBasePercepcion.Properties.Mask.EditMask = "n"
        Me.txtBasePercepcion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBasePercepcion.Size = New System.Drawing.Size(87, 20)
        Me.txtBasePercepcion.TabIndex = 69
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(88, 277)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(84, 14)
        Me.LabelControl10.TabIndex = 72
        Me.LabelControl10.Text = "% Percepción :"
        '
        'txtPorcPercepcion
        '
        Me.txtPorcPercepcion.Location = New System.Drawing.Point(178, 274)
        Me.txtPorcPercepcion.MenuManager = Me.BarManager1
        Me.txtPorcPercepcion.Name = "txtPorcPercepcion"
        Me.txtPorcPercepcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPorcPercepcion.Properties.Mask.EditMask = "n"
        Me.txtPorcPercepcion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcPercepcion.Size = New System.Drawing.Size(87, 20)
        Me.txtPorcPercepcion.TabIndex = 71
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Location = New System.Drawing.Point(43, 302)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(129, 14)
        Me.LabelControl11.TabIndex = 74
        Me.LabelControl11.Text = "% Percepción Agente :"
        '
        'txtPorcPercepcionAgente
        '
        Me.txtPorcPercepcionAgente.Location = New System.Drawing.Point(178, 300)
        Me.txtPorcPercepcionAgente.MenuManager = Me.BarManager1
        Me.txtPorcPercepcionAgente.Name = "txtPorcPercepcionAgente"
        Me.txtPorcPercepcionAgente.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPorcPercepcionAgente.Properties.Mask.EditMask = "n"
        Me.txtPorcPercepcionAgente.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcPercepcionAgente.Size = New System.Drawing.Size(87, 20)
        Me.txtPorcPercepcionAgente.TabIndex = 73
        '
        'SysParametrosEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 370)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtPorcPercepcionAgente)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtPorcPercepcion)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtBasePercepcion)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtTasaITF)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtBaseRetencionIGV)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtTasaRentecionIGV)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtMes)
        Me.Controls.Add(Me.txtTasaIGV)
        Me.Controls.Add(Me.txtUIT)
        Me.Controls.Add(Me.txtTasaRenta4ta)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtPeriodo)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SysParametrosEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTasaRenta4ta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTasaIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTasaRentecionIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaseRetencionIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTasaITF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBasePercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcPercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcPercepcionAgente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPeriodo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcPercepcionAgente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcPercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBasePercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTasaITF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBaseRetencionIGV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTasaRentecionIGV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTasaIGV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUIT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTasaRenta4ta As DevExpress.XtraEditors.TextEdit
End Class
