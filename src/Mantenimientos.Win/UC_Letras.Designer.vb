Partial Class UC_Letras
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_Letras))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.popContainer1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.btnArroba = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBorrar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEnt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEspace = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPunto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnComa = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGuion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsc = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnX = New DevExpress.XtraEditors.SimpleButton()
        Me.btnC = New DevExpress.XtraEditors.SimpleButton()
        Me.btnV = New DevExpress.XtraEditors.SimpleButton()
        Me.btnB = New DevExpress.XtraEditors.SimpleButton()
        Me.btnM = New DevExpress.XtraEditors.SimpleButton()
        Me.btnN = New DevExpress.XtraEditors.SimpleButton()
        Me.btnA = New DevExpress.XtraEditors.SimpleButton()
        Me.btnS = New DevExpress.XtraEditors.SimpleButton()
        Me.btnD = New DevExpress.XtraEditors.SimpleButton()
        Me.btnF = New DevExpress.XtraEditors.SimpleButton()
        Me.btnG = New DevExpress.XtraEditors.SimpleButton()
        Me.btnH = New DevExpress.XtraEditors.SimpleButton()
        Me.btnÑ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnL = New DevExpress.XtraEditors.SimpleButton()
        Me.btnK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnJ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnW = New DevExpress.XtraEditors.SimpleButton()
        Me.btnE = New DevExpress.XtraEditors.SimpleButton()
        Me.btnR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnT = New DevExpress.XtraEditors.SimpleButton()
        Me.btnY = New DevExpress.XtraEditors.SimpleButton()
        Me.btnP = New DevExpress.XtraEditors.SimpleButton()
        Me.btnO = New DevExpress.XtraEditors.SimpleButton()
        Me.btnI = New DevExpress.XtraEditors.SimpleButton()
        Me.btnU = New DevExpress.XtraEditors.SimpleButton()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.popTexto = New DevExpress.XtraEditors.PopupContainerEdit()
        CType(Me.popContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popContainer1.SuspendLayout()
        CType(Me.popTexto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'popContainer1
        '
        Me.popContainer1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popContainer1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popContainer1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popContainer1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popContainer1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popContainer1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.popContainer1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.popContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.popContainer1.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.popContainer1.Controls.Add(Me.btnArroba)
        Me.popContainer1.Controls.Add(Me.btnBorrar)
        Me.popContainer1.Controls.Add(Me.btnEnt)
        Me.popContainer1.Controls.Add(Me.btnEspace)
        Me.popContainer1.Controls.Add(Me.btnPunto)
        Me.popContainer1.Controls.Add(Me.btnComa)
        Me.popContainer1.Controls.Add(Me.btnGuion)
        Me.popContainer1.Controls.Add(Me.btnEsc)
        Me.popContainer1.Controls.Add(Me.btnBack)
        Me.popContainer1.Controls.Add(Me.btnZ)
        Me.popContainer1.Controls.Add(Me.btnX)
        Me.popContainer1.Controls.Add(Me.btnC)
        Me.popContainer1.Controls.Add(Me.btnV)
        Me.popContainer1.Controls.Add(Me.btnB)
        Me.popContainer1.Controls.Add(Me.btnM)
        Me.popContainer1.Controls.Add(Me.btnN)
        Me.popContainer1.Controls.Add(Me.btnA)
        Me.popContainer1.Controls.Add(Me.btnS)
        Me.popContainer1.Controls.Add(Me.btnD)
        Me.popContainer1.Controls.Add(Me.btnF)
        Me.popContainer1.Controls.Add(Me.btnG)
        Me.popContainer1.Controls.Add(Me.btnH)
        Me.popContainer1.Controls.Add(Me.btnÑ)
        Me.popContainer1.Controls.Add(Me.btnL)
        Me.popContainer1.Controls.Add(Me.btnK)
        Me.popContainer1.Controls.Add(Me.btnJ)
        Me.popContainer1.Controls.Add(Me.btnQ)
        Me.popContainer1.Controls.Add(Me.btnW)
        Me.popContainer1.Controls.Add(Me.btnE)
        Me.popContainer1.Controls.Add(Me.btnR)
        Me.popContainer1.Controls.Add(Me.btnT)
        Me.popContainer1.Controls.Add(Me.btnY)
        Me.popContainer1.Controls.Add(Me.btnP)
        Me.popContainer1.Controls.Add(Me.btnO)
        Me.popContainer1.Controls.Add(Me.btnI)
        Me.popContainer1.Controls.Add(Me.btnU)
        Me.popContainer1.Controls.Add(Me.btn1)
        Me.popContainer1.Controls.Add(Me.btn2)
        Me.popContainer1.Controls.Add(Me.btn3)
        Me.popContainer1.Controls.Add(Me.btn4)
        Me.popContainer1.Controls.Add(Me.btn5)
        Me.popContainer1.Controls.Add(Me.btn6)
        Me.popContainer1.Controls.Add(Me.btn0)
        Me.popContainer1.Controls.Add(Me.btn9)
        Me.popContainer1.Controls.Add(Me.btn8)
        Me.popContainer1.Controls.Add(Me.btn7)
        Me.popContainer1.Location = New System.Drawing.Point(0, 35)
        Me.popContainer1.LookAndFeel.SkinName = "Money Twins"
        Me.popContainer1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.popContainer1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.popContainer1.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.popContainer1.Name = "popContainer1"
        Me.popContainer1.Size = New System.Drawing.Size(690, 283)
        Me.popContainer1.TabIndex = 1
        '
        'btnArroba
        '
        Me.btnArroba.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnArroba.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnArroba.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnArroba.Appearance.Options.UseFont = True
        Me.btnArroba.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnArroba.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnArroba.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnArroba.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnArroba.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnArroba.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnArroba.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnArroba.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnArroba.Location = New System.Drawing.Point(618, 177)
        Me.btnArroba.LookAndFeel.SkinName = "VS2010"
        Me.btnArroba.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnArroba.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnArroba.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnArroba.Name = "btnArroba"
        Me.btnArroba.Size = New System.Drawing.Size(50, 50)
        Me.btnArroba.TabIndex = 46
        Me.btnArroba.Text = "@"
        Me.btnArroba.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnBorrar
        '
        Me.btnBorrar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnBorrar.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnBorrar.Appearance.Options.UseFont = True
        Me.btnBorrar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnBorrar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnBorrar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnBorrar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnBorrar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnBorrar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnBorrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBorrar.Image = CType(resources.GetObject("btnBorrar.Image"), System.Drawing.Image)
        Me.btnBorrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnBorrar.Location = New System.Drawing.Point(90, 235)
        Me.btnBorrar.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnBorrar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBorrar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBorrar.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(50, 40)
        Me.btnBorrar.TabIndex = 45
        Me.btnBorrar.Text = "Borrar"
        Me.btnBorrar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnEnt
        '
        Me.btnEnt.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEnt.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnt.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEnt.Appearance.Options.UseFont = True
        Me.btnEnt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEnt.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEnt.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEnt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEnt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnEnt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnEnt.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEnt.Image = CType(resources.GetObject("btnEnt.Image"), System.Drawing.Image)
        Me.btnEnt.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnEnt.Location = New System.Drawing.Point(618, 64)
        Me.btnEnt.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnEnt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEnt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEnt.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnEnt.Name = "btnEnt"
        Me.btnEnt.Size = New System.Drawing.Size(50, 110)
        Me.btnEnt.TabIndex = 44
        Me.btnEnt.Text = "ENT"
        Me.btnEnt.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnEspace
        '
        Me.btnEspace.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEspace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEspace.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEspace.Appearance.Options.UseFont = True
        Me.btnEspace.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEspace.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEspace.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEspace.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEspace.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnEspace.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnEspace.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEspace.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnEspace.Location = New System.Drawing.Point(148, 235)
        Me.btnEspace.LookAndFeel.SkinName = "VS2010"
        Me.btnEspace.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEspace.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEspace.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnEspace.Name = "btnEspace"
        Me.btnEspace.Size = New System.Drawing.Size(456, 40)
        Me.btnEspace.TabIndex = 43
        Me.btnEspace.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnPunto
        '
        Me.btnPunto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnPunto.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPunto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnPunto.Appearance.Options.UseFont = True
        Me.btnPunto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnPunto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnPunto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnPunto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnPunto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnPunto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnPunto.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPunto.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnPunto.Location = New System.Drawing.Point(554, 177)
        Me.btnPunto.LookAndFeel.SkinName = "VS2010"
        Me.btnPunto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnPunto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPunto.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnPunto.Name = "btnPunto"
        Me.btnPunto.Size = New System.Drawing.Size(50, 50)
        Me.btnPunto.TabIndex = 42
        Me.btnPunto.Text = "."
        Me.btnPunto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnComa
        '
        Me.btnComa.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnComa.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComa.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnComa.Appearance.Options.UseFont = True
        Me.btnComa.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnComa.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnComa.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnComa.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnComa.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnComa.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnComa.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnComa.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnComa.Location = New System.Drawing.Point(438, 177)
        Me.btnComa.LookAndFeel.SkinName = "VS2010"
        Me.btnComa.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnComa.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnComa.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnComa.Name = "btnComa"
        Me.btnComa.Size = New System.Drawing.Size(50, 50)
        Me.btnComa.TabIndex = 41
        Me.btnComa.Text = ","
        Me.btnComa.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnGuion
        '
        Me.btnGuion.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnGuion.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuion.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnGuion.Appearance.Options.UseFont = True
        Me.btnGuion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnGuion.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnGuion.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnGuion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnGuion.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnGuion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnGuion.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnGuion.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnGuion.Location = New System.Drawing.Point(496, 177)
        Me.btnGuion.LookAndFeel.SkinName = "VS2010"
        Me.btnGuion.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnGuion.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGuion.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnGuion.Name = "btnGuion"
        Me.btnGuion.Size = New System.Drawing.Size(50, 50)
        Me.btnGuion.TabIndex = 40
        Me.btnGuion.Text = "-"
        Me.btnGuion.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnEsc
        '
        Me.btnEsc.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEsc.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsc.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEsc.Appearance.Options.UseFont = True
        Me.btnEsc.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEsc.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEsc.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEsc.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEsc.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnEsc.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnEsc.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEsc.Image = CType(resources.GetObject("btnEsc.Image"), System.Drawing.Image)
        Me.btnEsc.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnEsc.Location = New System.Drawing.Point(7, 7)
        Me.btnEsc.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnEsc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEsc.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEsc.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnEsc.Name = "btnEsc"
        Me.btnEsc.Size = New System.Drawing.Size(50, 50)
        Me.btnEsc.TabIndex = 39
        Me.btnEsc.Text = "Esc"
        Me.btnEsc.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnBack
        '
        Me.btnBack.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnBack.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnBack.Appearance.Options.UseFont = True
        Me.btnBack.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnBack.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnBack.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnBack.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnBack.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnBack.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnBack.Location = New System.Drawing.Point(634, 7)
        Me.btnBack.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnBack.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBack.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBack.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(50, 50)
        Me.btnBack.TabIndex = 38
        Me.btnBack.Text = "DEL"
        Me.btnBack.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnZ
        '
        Me.btnZ.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnZ.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZ.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnZ.Appearance.Options.UseFont = True
        Me.btnZ.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnZ.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnZ.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnZ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnZ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnZ.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnZ.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnZ.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnZ.Location = New System.Drawing.Point(32, 177)
        Me.btnZ.LookAndFeel.SkinName = "VS2010"
        Me.btnZ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnZ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnZ.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnZ.Name = "btnZ"
        Me.btnZ.Size = New System.Drawing.Size(50, 50)
        Me.btnZ.TabIndex = 31
        Me.btnZ.Text = "Z"
        Me.btnZ.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnX
        '
        Me.btnX.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnX.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnX.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnX.Appearance.Options.UseFont = True
        Me.btnX.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnX.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnX.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnX.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnX.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnX.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnX.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnX.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnX.Location = New System.Drawing.Point(90, 177)
        Me.btnX.LookAndFeel.SkinName = "VS2010"
        Me.btnX.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnX.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnX.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(50, 50)
        Me.btnX.TabIndex = 32
        Me.btnX.Text = "X"
        Me.btnX.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnC
        '
        Me.btnC.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnC.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnC.Appearance.Options.UseFont = True
        Me.btnC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnC.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnC.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnC.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnC.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnC.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnC.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnC.Location = New System.Drawing.Point(148, 177)
        Me.btnC.LookAndFeel.SkinName = "VS2010"
        Me.btnC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnC.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(50, 50)
        Me.btnC.TabIndex = 33
        Me.btnC.Text = "C"
        Me.btnC.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnV
        '
        Me.btnV.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnV.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnV.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnV.Appearance.Options.UseFont = True
        Me.btnV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnV.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnV.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnV.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnV.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnV.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnV.Location = New System.Drawing.Point(206, 177)
        Me.btnV.LookAndFeel.SkinName = "VS2010"
        Me.btnV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnV.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnV.Name = "btnV"
        Me.btnV.Size = New System.Drawing.Size(50, 50)
        Me.btnV.TabIndex = 34
        Me.btnV.Text = "V"
        Me.btnV.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnB
        '
        Me.btnB.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnB.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnB.Appearance.Options.UseFont = True
        Me.btnB.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnB.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnB.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnB.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnB.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnB.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnB.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnB.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnB.Location = New System.Drawing.Point(264, 177)
        Me.btnB.LookAndFeel.SkinName = "VS2010"
        Me.btnB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnB.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnB.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(50, 50)
        Me.btnB.TabIndex = 35
        Me.btnB.Text = "B"
        Me.btnB.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnM
        '
        Me.btnM.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnM.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnM.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnM.Appearance.Options.UseFont = True
        Me.btnM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnM.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnM.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnM.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnM.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnM.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnM.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnM.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnM.Location = New System.Drawing.Point(380, 177)
        Me.btnM.LookAndFeel.SkinName = "VS2010"
        Me.btnM.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnM.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnM.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(50, 50)
        Me.btnM.TabIndex = 37
        Me.btnM.Text = "M"
        Me.btnM.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnN
        '
        Me.btnN.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnN.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnN.Appearance.Options.UseFont = True
        Me.btnN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnN.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnN.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnN.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnN.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnN.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnN.Location = New System.Drawing.Point(322, 177)
        Me.btnN.LookAndFeel.SkinName = "VS2010"
        Me.btnN.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnN.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnN.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(50, 50)
        Me.btnN.TabIndex = 36
        Me.btnN.Text = "N"
        Me.btnN.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnA
        '
        Me.btnA.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnA.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnA.Appearance.Options.UseFont = True
        Me.btnA.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnA.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnA.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnA.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnA.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnA.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnA.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnA.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnA.Location = New System.Drawing.Point(32, 121)
        Me.btnA.LookAndFeel.SkinName = "VS2010"
        Me.btnA.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnA.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnA.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(50, 50)
        Me.btnA.TabIndex = 20
        Me.btnA.Text = "A"
        Me.btnA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnS
        '
        Me.btnS.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnS.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnS.Appearance.Options.UseFont = True
        Me.btnS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnS.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnS.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnS.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnS.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnS.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnS.Location = New System.Drawing.Point(90, 121)
        Me.btnS.LookAndFeel.SkinName = "VS2010"
        Me.btnS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnS.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(50, 50)
        Me.btnS.TabIndex = 21
        Me.btnS.Text = "S"
        Me.btnS.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnD
        '
        Me.btnD.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnD.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnD.Appearance.Options.UseFont = True
        Me.btnD.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnD.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnD.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnD.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnD.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnD.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnD.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnD.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnD.Location = New System.Drawing.Point(148, 121)
        Me.btnD.LookAndFeel.SkinName = "VS2010"
        Me.btnD.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnD.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnD.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(50, 50)
        Me.btnD.TabIndex = 22
        Me.btnD.Text = "D"
        Me.btnD.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnF
        '
        Me.btnF.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnF.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnF.Appearance.Options.UseFont = True
        Me.btnF.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnF.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnF.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnF.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnF.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnF.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnF.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnF.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnF.Location = New System.Drawing.Point(206, 121)
        Me.btnF.LookAndFeel.SkinName = "VS2010"
        Me.btnF.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnF.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnF.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(50, 50)
        Me.btnF.TabIndex = 23
        Me.btnF.Text = "F"
        Me.btnF.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnG
        '
        Me.btnG.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnG.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnG.Appearance.Options.UseFont = True
        Me.btnG.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnG.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnG.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnG.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnG.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnG.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnG.Location = New System.Drawing.Point(264, 121)
        Me.btnG.LookAndFeel.SkinName = "VS2010"
        Me.btnG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnG.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(50, 50)
        Me.btnG.TabIndex = 24
        Me.btnG.Text = "G"
        Me.btnG.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnH
        '
        Me.btnH.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnH.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnH.Appearance.Options.UseFont = True
        Me.btnH.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnH.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnH.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnH.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnH.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnH.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnH.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnH.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnH.Location = New System.Drawing.Point(322, 121)
        Me.btnH.LookAndFeel.SkinName = "VS2010"
        Me.btnH.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnH.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnH.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnH.Name = "btnH"
        Me.btnH.Size = New System.Drawing.Size(50, 50)
        Me.btnH.TabIndex = 25
        Me.btnH.Text = "H"
        Me.btnH.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnÑ
        '
        Me.btnÑ.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnÑ.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnÑ.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnÑ.Appearance.Options.UseFont = True
        Me.btnÑ.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnÑ.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnÑ.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnÑ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnÑ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnÑ.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnÑ.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnÑ.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnÑ.Location = New System.Drawing.Point(554, 121)
        Me.btnÑ.LookAndFeel.SkinName = "VS2010"
        Me.btnÑ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnÑ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnÑ.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnÑ.Name = "btnÑ"
        Me.btnÑ.Size = New System.Drawing.Size(50, 50)
        Me.btnÑ.TabIndex = 29
        Me.btnÑ.Text = "Ñ"
        Me.btnÑ.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnL
        '
        Me.btnL.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnL.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnL.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnL.Appearance.Options.UseFont = True
        Me.btnL.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnL.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnL.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnL.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnL.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnL.Location = New System.Drawing.Point(496, 121)
        Me.btnL.LookAndFeel.SkinName = "VS2010"
        Me.btnL.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnL.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnL.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(50, 50)
        Me.btnL.TabIndex = 28
        Me.btnL.Text = "L"
        Me.btnL.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnK
        '
        Me.btnK.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnK.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnK.Appearance.Options.UseFont = True
        Me.btnK.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnK.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnK.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnK.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnK.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnK.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnK.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnK.Location = New System.Drawing.Point(438, 121)
        Me.btnK.LookAndFeel.SkinName = "VS2010"
        Me.btnK.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnK.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(50, 50)
        Me.btnK.TabIndex = 27
        Me.btnK.Text = "K"
        Me.btnK.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnJ
        '
        Me.btnJ.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnJ.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnJ.Appearance.Options.UseFont = True
        Me.btnJ.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnJ.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnJ.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnJ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnJ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnJ.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnJ.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnJ.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnJ.Location = New System.Drawing.Point(380, 121)
        Me.btnJ.LookAndFeel.SkinName = "VS2010"
        Me.btnJ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnJ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnJ.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnJ.Name = "btnJ"
        Me.btnJ.Size = New System.Drawing.Size(50, 50)
        Me.btnJ.TabIndex = 26
        Me.btnJ.Text = "J"
        Me.btnJ.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnQ
        '
        Me.btnQ.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnQ.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQ.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnQ.Appearance.Options.UseFont = True
        Me.btnQ.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnQ.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnQ.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnQ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnQ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnQ.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnQ.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnQ.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnQ.Location = New System.Drawing.Point(32, 64)
        Me.btnQ.LookAndFeel.SkinName = "VS2010"
        Me.btnQ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnQ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnQ.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnQ.Name = "btnQ"
        Me.btnQ.Size = New System.Drawing.Size(50, 50)
        Me.btnQ.TabIndex = 10
        Me.btnQ.Text = "Q"
        Me.btnQ.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnW
        '
        Me.btnW.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnW.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnW.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnW.Appearance.Options.UseFont = True
        Me.btnW.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnW.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnW.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnW.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnW.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnW.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnW.Location = New System.Drawing.Point(90, 64)
        Me.btnW.LookAndFeel.SkinName = "VS2010"
        Me.btnW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnW.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnW.Name = "btnW"
        Me.btnW.Size = New System.Drawing.Size(50, 50)
        Me.btnW.TabIndex = 11
        Me.btnW.Text = "W"
        Me.btnW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnE
        '
        Me.btnE.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnE.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnE.Appearance.Options.UseFont = True
        Me.btnE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnE.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnE.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnE.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnE.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnE.Location = New System.Drawing.Point(148, 64)
        Me.btnE.LookAndFeel.SkinName = "VS2010"
        Me.btnE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnE.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(50, 50)
        Me.btnE.TabIndex = 12
        Me.btnE.Text = "E"
        Me.btnE.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnR
        '
        Me.btnR.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnR.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnR.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnR.Appearance.Options.UseFont = True
        Me.btnR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnR.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnR.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnR.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnR.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnR.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnR.Location = New System.Drawing.Point(206, 64)
        Me.btnR.LookAndFeel.SkinName = "VS2010"
        Me.btnR.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnR.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnR.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(50, 50)
        Me.btnR.TabIndex = 13
        Me.btnR.Text = "R"
        Me.btnR.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnT
        '
        Me.btnT.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnT.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnT.Appearance.Options.UseFont = True
        Me.btnT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnT.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnT.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnT.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnT.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnT.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnT.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnT.Location = New System.Drawing.Point(264, 64)
        Me.btnT.LookAndFeel.SkinName = "VS2010"
        Me.btnT.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnT.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnT.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(50, 50)
        Me.btnT.TabIndex = 14
        Me.btnT.Text = "T"
        Me.btnT.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnY
        '
        Me.btnY.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnY.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnY.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnY.Appearance.Options.UseFont = True
        Me.btnY.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnY.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnY.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnY.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnY.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnY.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnY.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnY.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnY.Location = New System.Drawing.Point(322, 64)
        Me.btnY.LookAndFeel.SkinName = "VS2010"
        Me.btnY.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnY.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnY.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnY.Name = "btnY"
        Me.btnY.Size = New System.Drawing.Size(50, 50)
        Me.btnY.TabIndex = 15
        Me.btnY.Text = "Y"
        Me.btnY.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnP
        '
        Me.btnP.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnP.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnP.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnP.Appearance.Options.UseFont = True
        Me.btnP.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnP.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnP.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnP.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnP.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnP.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnP.Location = New System.Drawing.Point(554, 64)
        Me.btnP.LookAndFeel.SkinName = "VS2010"
        Me.btnP.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnP.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnP.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(50, 50)
        Me.btnP.TabIndex = 19
        Me.btnP.Text = "P"
        Me.btnP.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnO
        '
        Me.btnO.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnO.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnO.Appearance.Options.UseFont = True
        Me.btnO.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnO.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnO.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnO.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnO.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnO.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnO.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnO.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnO.Location = New System.Drawing.Point(496, 64)
        Me.btnO.LookAndFeel.SkinName = "VS2010"
        Me.btnO.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnO.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnO.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(50, 50)
        Me.btnO.TabIndex = 18
        Me.btnO.Text = "O"
        Me.btnO.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnI
        '
        Me.btnI.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnI.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnI.Appearance.Options.UseFont = True
        Me.btnI.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnI.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnI.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnI.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnI.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnI.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnI.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnI.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnI.Location = New System.Drawing.Point(438, 64)
        Me.btnI.LookAndFeel.SkinName = "VS2010"
        Me.btnI.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnI.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnI.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(50, 50)
        Me.btnI.TabIndex = 17
        Me.btnI.Text = "I"
        Me.btnI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnU
        '
        Me.btnU.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnU.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnU.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnU.Appearance.Options.UseFont = True
        Me.btnU.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnU.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnU.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnU.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnU.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnU.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnU.Location = New System.Drawing.Point(380, 64)
        Me.btnU.LookAndFeel.SkinName = "VS2010"
        Me.btnU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnU.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnU.Name = "btnU"
        Me.btnU.Size = New System.Drawing.Size(50, 50)
        Me.btnU.TabIndex = 16
        Me.btnU.Text = "U"
        Me.btnU.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn1
        '
        Me.btn1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn1.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn1.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn1.Location = New System.Drawing.Point(64, 7)
        Me.btn1.LookAndFeel.SkinName = "VS2010"
        Me.btn1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn1.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(50, 50)
        Me.btn1.TabIndex = 0
        Me.btn1.Text = "1"
        Me.btn1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn2
        '
        Me.btn2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn2.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn2.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn2.Location = New System.Drawing.Point(121, 7)
        Me.btn2.LookAndFeel.SkinName = "VS2010"
        Me.btn2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn2.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(50, 50)
        Me.btn2.TabIndex = 1
        Me.btn2.Text = "2"
        Me.btn2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn3
        '
        Me.btn3.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn3.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn3.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn3.Location = New System.Drawing.Point(178, 7)
        Me.btn3.LookAndFeel.SkinName = "VS2010"
        Me.btn3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn3.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(50, 50)
        Me.btn3.TabIndex = 2
        Me.btn3.Text = "3"
        Me.btn3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn4
        '
        Me.btn4.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn4.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn4.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn4.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn4.Location = New System.Drawing.Point(235, 7)
        Me.btn4.LookAndFeel.SkinName = "VS2010"
        Me.btn4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn4.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(50, 50)
        Me.btn4.TabIndex = 3
        Me.btn4.Text = "4"
        Me.btn4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn5
        '
        Me.btn5.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn5.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn5.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn5.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn5.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn5.Location = New System.Drawing.Point(292, 7)
        Me.btn5.LookAndFeel.SkinName = "VS2010"
        Me.btn5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn5.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(50, 50)
        Me.btn5.TabIndex = 4
        Me.btn5.Text = "5"
        Me.btn5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn6
        '
        Me.btn6.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn6.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn6.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn6.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn6.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn6.Location = New System.Drawing.Point(349, 7)
        Me.btn6.LookAndFeel.SkinName = "VS2010"
        Me.btn6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn6.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(50, 50)
        Me.btn6.TabIndex = 5
        Me.btn6.Text = "6"
        Me.btn6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn0
        '
        Me.btn0.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn0.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn0.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn0.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn0.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn0.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn0.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn0.Location = New System.Drawing.Point(577, 7)
        Me.btn0.LookAndFeel.SkinName = "VS2010"
        Me.btn0.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn0.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn0.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(50, 50)
        Me.btn0.TabIndex = 9
        Me.btn0.Text = "0"
        Me.btn0.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn9
        '
        Me.btn9.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn9.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn9.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn9.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn9.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn9.Location = New System.Drawing.Point(520, 7)
        Me.btn9.LookAndFeel.SkinName = "VS2010"
        Me.btn9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn9.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(50, 50)
        Me.btn9.TabIndex = 8
        Me.btn9.Text = "9"
        Me.btn9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn8
        '
        Me.btn8.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn8.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn8.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn8.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn8.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn8.Location = New System.Drawing.Point(463, 7)
        Me.btn8.LookAndFeel.SkinName = "VS2010"
        Me.btn8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn8.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(50, 50)
        Me.btn8.TabIndex = 7
        Me.btn8.Text = "8"
        Me.btn8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btn7
        '
        Me.btn7.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btn7.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btn7.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btn7.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btn7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btn7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btn7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btn7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn7.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn7.Location = New System.Drawing.Point(406, 7)
        Me.btn7.LookAndFeel.SkinName = "VS2010"
        Me.btn7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn7.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(50, 50)
        Me.btn7.TabIndex = 6
        Me.btn7.Text = "7"
        Me.btn7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'popTexto
        '
        Me.popTexto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.popTexto.Dock = System.Windows.Forms.DockStyle.Top
        Me.popTexto.Location = New System.Drawing.Point(0, 0)
        Me.popTexto.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.popTexto.Name = "popTexto"
        Me.popTexto.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.popTexto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.popTexto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popTexto.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.Appearance.Options.UseFont = True
        Me.popTexto.Properties.Appearance.Options.UseTextOptions = True
        Me.popTexto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.popTexto.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.popTexto.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.popTexto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popTexto.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceDropDown.Options.UseFont = True
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.popTexto.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.popTexto.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.popTexto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        SerializableAppearanceObject1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject1.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject1.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject1.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popTexto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.TopLeft, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, False)})
        Me.popTexto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.popTexto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.popTexto.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.popTexto.Properties.LookAndFeel.SkinName = "Black"
        Me.popTexto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.popTexto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.popTexto.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.popTexto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.popTexto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.popTexto.Properties.PopupControl = Me.popContainer1
        Me.popTexto.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.popTexto.Properties.PopupSizeable = False
        Me.popTexto.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.popTexto.Properties.ShowPopupCloseButton = False
        Me.popTexto.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.popTexto.Size = New System.Drawing.Size(370, 31)
        Me.popTexto.TabIndex = 2
        Me.popTexto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseTextOptions = True
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        '
        'UC_Letras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.popTexto)
        Me.Controls.Add(Me.popContainer1)
        Me.LookAndFeel.SkinName = "VS2010"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.Name = "UC_Letras"
        Me.Size = New System.Drawing.Size(370, 35)
        CType(Me.popContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popContainer1.ResumeLayout(False)
        CType(Me.popTexto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
