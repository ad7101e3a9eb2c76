<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LiquidacionConsignacionEdit
    Inherits TransferenciaTiendaEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelLiquidacion = New DevExpress.XtraEditors.PanelControl()
        Me.lblConsignatario = New DevExpress.XtraEditors.LabelControl()
        Me.cboConsignatario = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDesde = New DevExpress.XtraEditors.LabelControl()
        Me.deDesde = New DevExpress.XtraEditors.DateEdit()
        Me.lblHasta = New DevExpress.XtraEditors.LabelControl()
        Me.deHasta = New DevExpress.XtraEditors.DateEdit()
        Me.lblAcuerdo = New DevExpress.XtraEditors.LabelControl()
        Me.txtAcuerdo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelLiquidacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLiquidacion.SuspendLayout()
        CType(Me.cboConsignatario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAcuerdo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelLiquidacion
        '
        Me.PanelLiquidacion.Controls.Add(Me.lblConsignatario)
        Me.PanelLiquidacion.Controls.Add(Me.cboConsignatario)
        Me.PanelLiquidacion.Controls.Add(Me.lblDesde)
        Me.PanelLiquidacion.Controls.Add(Me.deDesde)
        Me.PanelLiquidacion.Controls.Add(Me.lblHasta)
        Me.PanelLiquidacion.Controls.Add(Me.deHasta)
        Me.PanelLiquidacion.Controls.Add(Me.lblAcuerdo)
        Me.PanelLiquidacion.Controls.Add(Me.txtAcuerdo)
        Me.PanelLiquidacion.Controls.Add(Me.lblDescripcion)
        Me.PanelLiquidacion.Controls.Add(Me.txtDescripcion)
        Me.PanelLiquidacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLiquidacion.Name = "PanelLiquidacion"
        Me.PanelLiquidacion.Visible = False
        '
        'lblConsignatario
        '
        Me.lblConsignatario.Location = New System.Drawing.Point(12, 15)
        Me.lblConsignatario.Name = "lblConsignatario"
        Me.lblConsignatario.Text = "Consignatario :"
        '
        'cboConsignatario
        '
        Me.cboConsignatario.Location = New System.Drawing.Point(120, 12)
        Me.cboConsignatario.Name = "cboConsignatario"
        Me.cboConsignatario.Properties.DisplayMember = "PERSONA"
        Me.cboConsignatario.Properties.ValueMember = "IDCLIENTE"
        Me.cboConsignatario.Properties.NullText = ""
        Me.cboConsignatario.Size = New System.Drawing.Size(350, 20)
        Me.cboConsignatario.TabIndex = 0
        '
        'lblDesde
        '
        Me.lblDesde.Location = New System.Drawing.Point(12, 41)
        Me.lblDesde.Name = "lblDesde"
        Me.lblDesde.Text = "Desde :"
        '
        'deDesde
        '
        Me.deDesde.Location = New System.Drawing.Point(120, 38)
        Me.deDesde.Name = "deDesde"
        Me.deDesde.Size = New System.Drawing.Size(120, 20)
        Me.deDesde.TabIndex = 1
        '
        'lblHasta
        '
        Me.lblHasta.Location = New System.Drawing.Point(260, 41)
        Me.lblHasta.Name = "lblHasta"
        Me.lblHasta.Text = "Hasta :"
        '
        'deHasta
        '
        Me.deHasta.Location = New System.Drawing.Point(350, 38)
        Me.deHasta.Name = "deHasta"
        Me.deHasta.Size = New System.Drawing.Size(120, 20)
        Me.deHasta.TabIndex = 2
        '
        'lblAcuerdo
        '
        Me.lblAcuerdo.Location = New System.Drawing.Point(12, 67)
        Me.lblAcuerdo.Name = "lblAcuerdo"
        Me.lblAcuerdo.Text = "% Acuerdo :"
        '
        'txtAcuerdo
        '
        Me.txtAcuerdo.Location = New System.Drawing.Point(120, 64)
        Me.txtAcuerdo.Name = "txtAcuerdo"
        Me.txtAcuerdo.Size = New System.Drawing.Size(120, 20)
        Me.txtAcuerdo.TabIndex = 3
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Location = New System.Drawing.Point(12, 93)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Text = "Descripción :"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(120, 90)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(350, 20)
        Me.txtDescripcion.TabIndex = 4
        '
        'LiquidacionConsignacionEdit
        '
        Me.Controls.Add(Me.PanelLiquidacion)
        Me.Controls.SetChildIndex(Me.PanelLiquidacion, 0)
        Me.Name = "LiquidacionConsignacionEdit"
        Me.Text = "Liquidación de Consignación"
        CType(Me.PanelLiquidacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLiquidacion.ResumeLayout(False)
        Me.PanelLiquidacion.PerformLayout()
        CType(Me.cboConsignatario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAcuerdo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents PanelLiquidacion As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblConsignatario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboConsignatario As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDesde As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblHasta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblAcuerdo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAcuerdo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
End Class
