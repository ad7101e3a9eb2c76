<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Onomastico
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Onomastico))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.lbCumpleanio = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1500
        '
        'btnMin
        '
        Me.btnMin.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMin.Appearance.Options.UseFont = True
        Me.btnMin.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnMin.Location = New System.Drawing.Point(468, 0)
        Me.btnMin.LookAndFeel.SkinName = "Black"
        Me.btnMin.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(32, 32)
        Me.btnMin.TabIndex = 137
        Me.btnMin.Text = "X"
        '
        'lbCumpleanio
        '
        Me.lbCumpleanio.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lbCumpleanio.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCumpleanio.Appearance.Options.UseBackColor = True
        Me.lbCumpleanio.Appearance.Options.UseFont = True
        Me.lbCumpleanio.Appearance.Options.UseTextOptions = True
        Me.lbCumpleanio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbCumpleanio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbCumpleanio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbCumpleanio.LineColor = System.Drawing.Color.Transparent
        Me.lbCumpleanio.Location = New System.Drawing.Point(225, 269)
        Me.lbCumpleanio.Name = "lbCumpleanio"
        Me.lbCumpleanio.Size = New System.Drawing.Size(266, 24)
        Me.lbCumpleanio.TabIndex = 138
        '
        'Onomastico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Tile
        Me.BackgroundImageStore = CType(resources.GetObject("$this.BackgroundImageStore"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(500, 301)
        Me.Controls.Add(Me.lbCumpleanio)
        Me.Controls.Add(Me.btnMin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Onomastico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Feliz Cumpleaños"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbCumpleanio As DevExpress.XtraEditors.LabelControl
End Class
