<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Encuesta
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblPregunta = New System.Windows.Forms.Label()
        Me.lblMensaje1 = New System.Windows.Forms.Label()
        Me.lblMensaje2 = New System.Windows.Forms.Label()
        Me.btnEnviar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRespuesta = New System.Windows.Forms.TextBox()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(62, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(122, 33)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Encuesta"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Location = New System.Drawing.Point(151, 179)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RadioGroup1.Size = New System.Drawing.Size(537, 47)
        Me.RadioGroup1.TabIndex = 2
        '
        'lblPregunta
        '
        Me.lblPregunta.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblPregunta.ForeColor = System.Drawing.Color.Red
        Me.lblPregunta.Location = New System.Drawing.Point(28, 58)
        Me.lblPregunta.Name = "lblPregunta"
        Me.lblPregunta.Size = New System.Drawing.Size(794, 101)
        Me.lblPregunta.TabIndex = 5
        Me.lblPregunta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMensaje1
        '
        Me.lblMensaje1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblMensaje1.Location = New System.Drawing.Point(25, 159)
        Me.lblMensaje1.Name = "lblMensaje1"
        Me.lblMensaje1.Size = New System.Drawing.Size(130, 90)
        Me.lblMensaje1.TabIndex = 6
        Me.lblMensaje1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMensaje2
        '
        Me.lblMensaje2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblMensaje2.Location = New System.Drawing.Point(692, 159)
        Me.lblMensaje2.Name = "lblMensaje2"
        Me.lblMensaje2.Size = New System.Drawing.Size(130, 90)
        Me.lblMensaje2.TabIndex = 7
        Me.lblMensaje2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnEnviar
        '
        Me.btnEnviar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnEnviar.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnEnviar.Appearance.Options.UseFont = True
        Me.btnEnviar.Appearance.Options.UseForeColor = True
        Me.btnEnviar.Location = New System.Drawing.Point(519, 273)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(104, 49)
        Me.btnEnviar.TabIndex = 8
        Me.btnEnviar.Text = "Enviar"
        '
        'btnSalir
        '
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.Location = New System.Drawing.Point(640, 273)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(162, 49)
        Me.btnSalir.TabIndex = 9
        Me.btnSalir.Text = "No opina, Salir"
        '
        'txtRespuesta
        '
        Me.txtRespuesta.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.txtRespuesta.Location = New System.Drawing.Point(137, 174)
        Me.txtRespuesta.Multiline = True
        Me.txtRespuesta.Name = "txtRespuesta"
        Me.txtRespuesta.Size = New System.Drawing.Size(564, 59)
        Me.txtRespuesta.TabIndex = 10
        '
        'btnSiguiente
        '
        Me.btnSiguiente.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSiguiente.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnSiguiente.Appearance.Options.UseFont = True
        Me.btnSiguiente.Appearance.Options.UseForeColor = True
        Me.btnSiguiente.Location = New System.Drawing.Point(379, 273)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(123, 49)
        Me.btnSiguiente.TabIndex = 11
        Me.btnSiguiente.Text = "Siguiente"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.ComboBox1.Location = New System.Drawing.Point(247, 186)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(365, 32)
        Me.ComboBox1.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo_encuesta
        Me.PictureBox1.Location = New System.Drawing.Point(11, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Encuesta
        '
        Me.Appearance.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 372)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.txtRespuesta)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.lblMensaje2)
        Me.Controls.Add(Me.lblMensaje1)
        Me.Controls.Add(Me.lblPregunta)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Encuesta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Encuesta"
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblPregunta As System.Windows.Forms.Label
    Friend WithEvents lblMensaje1 As System.Windows.Forms.Label
    Friend WithEvents lblMensaje2 As System.Windows.Forms.Label
    Friend WithEvents btnEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtRespuesta As System.Windows.Forms.TextBox
    Friend WithEvents btnSiguiente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
