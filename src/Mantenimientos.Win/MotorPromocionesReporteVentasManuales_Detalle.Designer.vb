<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MotorPromocionesReporteVentasManuales_Detalle
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'Nota: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblmensaje2 = New System.Windows.Forms.Label()
        Me.btnExportar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.gcPrincipal2 = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.gcPrincipal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(1125, 341)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(128, 23)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "SALIR"
        '
        'lblmensaje2
        '
        Me.lblmensaje2.AutoSize = True
        Me.lblmensaje2.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblmensaje2.Location = New System.Drawing.Point(12, 12)
        Me.lblmensaje2.Name = "lblmensaje2"
        Me.lblmensaje2.Size = New System.Drawing.Size(290, 24)
        Me.lblmensaje2.TabIndex = 5
        Me.lblmensaje2.Text = "DETALLE DEL DOCUMENTO :"
        '
        'btnExportar2
        '
        Me.btnExportar2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar2.Appearance.Options.UseFont = True
        Me.btnExportar2.Image = My.Resources.Resources.excel_24
        Me.btnExportar2.ImageLocation = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnExportar2.Location = New System.Drawing.Point(1222, 5)
        Me.btnExportar2.LookAndFeel.SkinName = "Blue"
        Me.btnExportar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportar2.Name = "btnExportar2"
        Me.btnExportar2.Size = New System.Drawing.Size(31, 30)
        Me.btnExportar2.TabIndex = 338
        Me.btnExportar2.Text = "Ver Detalle"
        '
        'gcPrincipal2
        '
        Me.gcPrincipal2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal2.Location = New System.Drawing.Point(12, 42)
        Me.gcPrincipal2.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal2.MainView = Me.gvPrincipal2
        Me.gcPrincipal2.Name = "gcPrincipal2"
        Me.gcPrincipal2.Size = New System.Drawing.Size(1241, 293)
        Me.gcPrincipal2.TabIndex = 340
        Me.gcPrincipal2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal2})
        '
        'gvPrincipal2
        '
        Me.gvPrincipal2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal2.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn43, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn55, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "02"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.gvPrincipal2.FormatRules.Add(GridFormatRule1)
        Me.gvPrincipal2.GridControl = Me.gcPrincipal2
        Me.gvPrincipal2.Name = "gvPrincipal2"
        Me.gvPrincipal2.OptionsBehavior.Editable = False
        Me.gvPrincipal2.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal2.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal2.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal2.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal2.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal2.OptionsView.ShowFooter = True
        Me.gvPrincipal2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "SECUENCIA"
        Me.GridColumn43.FieldName = "SECUENCIA"
        Me.GridColumn43.Name = "GridColumn43"
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "CODIGO PRODUCTO"
        Me.GridColumn47.FieldName = "CODIGO_PRODUCTO"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 0
        Me.GridColumn47.Width = 118
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "NOMBRE PRODUCTO"
        Me.GridColumn48.FieldName = "PRODUCTO"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 1
        Me.GridColumn48.Width = 120
        '
        'GridColumn49
        '
        Me.GridColumn49.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridColumn49.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn49.Caption = "CANTIDAD"
        Me.GridColumn49.FieldName = "CANTIDAD"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 2
        '
        'GridColumn50
        '
        Me.GridColumn50.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridColumn50.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn50.Caption = "PRECIO"
        Me.GridColumn50.DisplayFormat.FormatString = "n"
        Me.GridColumn50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn50.FieldName = "PRECIO_UNITARIO"
        Me.GridColumn50.GroupFormat.FormatString = "n"
        Me.GridColumn50.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 3
        '
        'GridColumn55
        '
        Me.GridColumn55.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridColumn55.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn55.Caption = "PORCENTAJE DESCUENTO"
        Me.GridColumn55.DisplayFormat.FormatString = "n"
        Me.GridColumn55.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn55.FieldName = "PORC_DESCUENTO"
        Me.GridColumn55.GroupFormat.FormatString = "n"
        Me.GridColumn55.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 4
        Me.GridColumn55.Width = 157
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "IMPORTE SUBTOTAL"
        Me.GridColumn1.DisplayFormat.FormatString = "n"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "IMPORTE_SUBTOTAL"
        Me.GridColumn1.GroupFormat.FormatString = "n"
        Me.GridColumn1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        Me.GridColumn1.Width = 122
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "IMPORTE IMPUESTO"
        Me.GridColumn2.DisplayFormat.FormatString = "n"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "IMPORTE_IMPUESTO"
        Me.GridColumn2.GroupFormat.FormatString = "n"
        Me.GridColumn2.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 6
        Me.GridColumn2.Width = 122
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "IMPORTE TOTAL"
        Me.GridColumn3.DisplayFormat.FormatString = "n"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "IMPORTE_TOTAL"
        Me.GridColumn3.GroupFormat.FormatString = "n"
        Me.GridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 7
        Me.GridColumn3.Width = 100
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "IDMOTOR"
        Me.GridColumn4.FieldName = "IDMOTOR1"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 8
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "DESCRIPCION MOTOR"
        Me.GridColumn5.FieldName = "glosa_descuento"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 9
        Me.GridColumn5.Width = 130
        '
        'MotorPromocionesReporteVentasManuales_Detalle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1265, 379)
        Me.Controls.Add(Me.gcPrincipal2)
        Me.Controls.Add(Me.btnExportar2)
        Me.Controls.Add(Me.lblmensaje2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MotorPromocionesReporteVentasManuales_Detalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DetalleDescuentoCliente"
        CType(Me.gcPrincipal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblmensaje2 As Label
    Friend WithEvents btnExportar2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents gcPrincipal2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
End Class
