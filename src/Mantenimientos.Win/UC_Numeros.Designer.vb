<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Numeros
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_Numeros))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.popContainer1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.btnBorrar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMenosUno = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMasUno = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEnter = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsc = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPunto = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.popTexto = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.txt = New DevExpress.XtraEditors.LabelControl()
        CType(Me.popContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popContainer1.SuspendLayout()
        CType(Me.popTexto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btn1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn1.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn1.Location = New System.Drawing.Point(86, 165)
        Me.btn1.LookAndFeel.SkinName = "VS2010"
        Me.btn1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn1.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(75, 75)
        Me.btn1.TabIndex = 0
        Me.btn1.Text = "1"
        Me.btn1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'popContainer1
        '
        Me.popContainer1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popContainer1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popContainer1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popContainer1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popContainer1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popContainer1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popContainer1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.popContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.popContainer1.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.popContainer1.Controls.Add(Me.btnBorrar)
        Me.popContainer1.Controls.Add(Me.btnMenosUno)
        Me.popContainer1.Controls.Add(Me.btnMasUno)
        Me.popContainer1.Controls.Add(Me.btn1)
        Me.popContainer1.Controls.Add(Me.btn2)
        Me.popContainer1.Controls.Add(Me.btnEnter)
        Me.popContainer1.Controls.Add(Me.btn3)
        Me.popContainer1.Controls.Add(Me.btnEsc)
        Me.popContainer1.Controls.Add(Me.btnBack)
        Me.popContainer1.Controls.Add(Me.btn4)
        Me.popContainer1.Controls.Add(Me.btn5)
        Me.popContainer1.Controls.Add(Me.btnPunto)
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
        Me.popContainer1.Size = New System.Drawing.Size(405, 325)
        Me.popContainer1.TabIndex = 1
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
        Me.btnBorrar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnBorrar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnBorrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBorrar.Image = CType(resources.GetObject("btnBorrar.Image"), System.Drawing.Image)
        Me.btnBorrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBorrar.Location = New System.Drawing.Point(86, 245)
        Me.btnBorrar.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnBorrar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBorrar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBorrar.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(75, 75)
        Me.btnBorrar.TabIndex = 46
        Me.btnBorrar.Text = "Borrar"
        Me.btnBorrar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnMenosUno
        '
        Me.btnMenosUno.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnMenosUno.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenosUno.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnMenosUno.Appearance.Options.UseFont = True
        Me.btnMenosUno.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnMenosUno.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnMenosUno.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnMenosUno.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnMenosUno.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnMenosUno.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnMenosUno.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMenosUno.Image = CType(resources.GetObject("btnMenosUno.Image"), System.Drawing.Image)
        Me.btnMenosUno.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMenosUno.Location = New System.Drawing.Point(7, 165)
        Me.btnMenosUno.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnMenosUno.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnMenosUno.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMenosUno.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnMenosUno.Name = "btnMenosUno"
        Me.btnMenosUno.Size = New System.Drawing.Size(75, 155)
        Me.btnMenosUno.TabIndex = 16
        Me.btnMenosUno.Text = "Back"
        Me.btnMenosUno.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnMasUno
        '
        Me.btnMasUno.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnMasUno.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasUno.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnMasUno.Appearance.Options.UseFont = True
        Me.btnMasUno.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnMasUno.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnMasUno.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnMasUno.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnMasUno.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnMasUno.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnMasUno.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMasUno.Image = CType(resources.GetObject("btnMasUno.Image"), System.Drawing.Image)
        Me.btnMasUno.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMasUno.Location = New System.Drawing.Point(7, 7)
        Me.btnMasUno.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnMasUno.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnMasUno.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMasUno.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnMasUno.Name = "btnMasUno"
        Me.btnMasUno.Size = New System.Drawing.Size(75, 155)
        Me.btnMasUno.TabIndex = 15
        Me.btnMasUno.Text = "Back"
        Me.btnMasUno.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.btn2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn2.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn2.Location = New System.Drawing.Point(166, 165)
        Me.btn2.LookAndFeel.SkinName = "VS2010"
        Me.btn2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn2.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(75, 75)
        Me.btn2.TabIndex = 1
        Me.btn2.Text = "2"
        Me.btn2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnEnter
        '
        Me.btnEnter.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEnter.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEnter.Appearance.Options.UseFont = True
        Me.btnEnter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEnter.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEnter.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEnter.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEnter.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEnter.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnEnter.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEnter.Image = CType(resources.GetObject("btnEnter.Image"), System.Drawing.Image)
        Me.btnEnter.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEnter.Location = New System.Drawing.Point(325, 87)
        Me.btnEnter.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnEnter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEnter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEnter.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(75, 153)
        Me.btnEnter.TabIndex = 14
        Me.btnEnter.Text = "Ent"
        Me.btnEnter.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.btn3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn3.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn3.Location = New System.Drawing.Point(246, 165)
        Me.btn3.LookAndFeel.SkinName = "VS2010"
        Me.btn3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn3.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(75, 75)
        Me.btn3.TabIndex = 2
        Me.btn3.Text = "3"
        Me.btn3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.btnEsc.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEsc.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnEsc.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEsc.Image = CType(resources.GetObject("btnEsc.Image"), System.Drawing.Image)
        Me.btnEsc.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEsc.Location = New System.Drawing.Point(325, 7)
        Me.btnEsc.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnEsc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEsc.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEsc.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnEsc.Name = "btnEsc"
        Me.btnEsc.Size = New System.Drawing.Size(75, 75)
        Me.btnEsc.TabIndex = 13
        Me.btnEsc.Text = "Esc"
        Me.btnEsc.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnBack
        '
        Me.btnBack.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnBack.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnBack.Appearance.Options.UseFont = True
        Me.btnBack.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnBack.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnBack.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnBack.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnBack.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnBack.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBack.Location = New System.Drawing.Point(325, 245)
        Me.btnBack.LookAndFeel.SkinName = "The Asphalt World"
        Me.btnBack.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBack.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBack.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 75)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "Back"
        Me.btnBack.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.btn4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn4.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn4.Location = New System.Drawing.Point(86, 87)
        Me.btn4.LookAndFeel.SkinName = "VS2010"
        Me.btn4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn4.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(75, 75)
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
        Me.btn5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn5.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn5.Location = New System.Drawing.Point(166, 87)
        Me.btn5.LookAndFeel.SkinName = "VS2010"
        Me.btn5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn5.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(75, 75)
        Me.btn5.TabIndex = 4
        Me.btn5.Text = "5"
        Me.btn5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnPunto
        '
        Me.btnPunto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnPunto.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPunto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnPunto.Appearance.Options.UseFont = True
        Me.btnPunto.Appearance.Options.UseTextOptions = True
        Me.btnPunto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnPunto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnPunto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnPunto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.btnPunto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnPunto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnPunto.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPunto.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnPunto.Location = New System.Drawing.Point(246, 245)
        Me.btnPunto.LookAndFeel.SkinName = "VS2010"
        Me.btnPunto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnPunto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPunto.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btnPunto.Name = "btnPunto"
        Me.btnPunto.Size = New System.Drawing.Size(75, 75)
        Me.btnPunto.TabIndex = 12
        Me.btnPunto.Text = "."
        Me.btnPunto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.btn6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn6.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn6.Location = New System.Drawing.Point(246, 87)
        Me.btn6.LookAndFeel.SkinName = "VS2010"
        Me.btn6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn6.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(75, 75)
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
        Me.btn0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn0.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn0.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn0.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn0.Location = New System.Drawing.Point(166, 245)
        Me.btn0.LookAndFeel.SkinName = "VS2010"
        Me.btn0.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn0.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn0.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(75, 75)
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
        Me.btn9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn9.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn9.Location = New System.Drawing.Point(246, 7)
        Me.btn9.LookAndFeel.SkinName = "VS2010"
        Me.btn9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn9.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(75, 75)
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
        Me.btn8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn8.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn8.Location = New System.Drawing.Point(166, 7)
        Me.btn8.LookAndFeel.SkinName = "VS2010"
        Me.btn8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn8.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(75, 75)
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
        Me.btn7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btn7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btn7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn7.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btn7.Location = New System.Drawing.Point(86, 7)
        Me.btn7.LookAndFeel.SkinName = "VS2010"
        Me.btn7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btn7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn7.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(75, 75)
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
        Me.popTexto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popTexto.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popTexto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popTexto.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceDropDown.Options.UseFont = True
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popTexto.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.popTexto.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popTexto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject1.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject1.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject1.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.popTexto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, False)})
        Me.popTexto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.popTexto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.popTexto.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.popTexto.Properties.LookAndFeel.SkinName = "Black"
        Me.popTexto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.popTexto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.popTexto.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.popTexto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.popTexto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.popTexto.Properties.PopupControl = Me.popContainer1
        Me.popTexto.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.popTexto.Properties.PopupSizeable = False
        Me.popTexto.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.popTexto.Properties.ShowPopupCloseButton = False
        Me.popTexto.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.popTexto.Size = New System.Drawing.Size(188, 31)
        Me.popTexto.TabIndex = 2
        Me.popTexto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txt
        '
        Me.txt.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txt.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txt.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txt.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txt.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.txt.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.txt.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.txt.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.txt.Location = New System.Drawing.Point(50, 177)
        Me.txt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txt.Name = "txt"
        Me.txt.Size = New System.Drawing.Size(0, 13)
        Me.txt.TabIndex = 3
        Me.txt.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        '
        'UC_Numeros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txt)
        Me.Controls.Add(Me.popTexto)
        Me.Controls.Add(Me.popContainer1)
        Me.LookAndFeel.SkinName = "VS2010"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.Name = "UC_Numeros"
        Me.Size = New System.Drawing.Size(188, 35)
        CType(Me.popContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popContainer1.ResumeLayout(False)
        CType(Me.popTexto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents popContainer1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPunto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEnter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMenosUno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMasUno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrar As DevExpress.XtraEditors.SimpleButton
    Public WithEvents popTexto As DevExpress.XtraEditors.PopupContainerEdit

End Class
