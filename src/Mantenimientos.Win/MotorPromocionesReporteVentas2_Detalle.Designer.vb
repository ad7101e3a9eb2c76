<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MotorPromocionesReporteVentas2_Detalle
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblmensaje1 = New System.Windows.Forms.Label()
        Me.lblmensaje2 = New System.Windows.Forms.Label()
        Me.btnExportar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcPrincipal2 = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(1125, 593)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(128, 23)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "SALIR"
        '
        'lblmensaje1
        '
        Me.lblmensaje1.AutoSize = True
        Me.lblmensaje1.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblmensaje1.Location = New System.Drawing.Point(12, 9)
        Me.lblmensaje1.Name = "lblmensaje1"
        Me.lblmensaje1.Size = New System.Drawing.Size(301, 24)
        Me.lblmensaje1.TabIndex = 2
        Me.lblmensaje1.Text = "HISTORIAL DEL PRODUCTO :"
        '
        'lblmensaje2
        '
        Me.lblmensaje2.AutoSize = True
        Me.lblmensaje2.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblmensaje2.Location = New System.Drawing.Point(12, 337)
        Me.lblmensaje2.Name = "lblmensaje2"
        Me.lblmensaje2.Size = New System.Drawing.Size(290, 24)
        Me.lblmensaje2.TabIndex = 5
        Me.lblmensaje2.Text = "DETALLE DEL DOCUMENTO :"
        '
        'btnExportar1
        '
        Me.btnExportar1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar1.Appearance.Options.UseFont = True
        Me.btnExportar1.Image = My.Resources.Resources.excel_24
        Me.btnExportar1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportar1.Location = New System.Drawing.Point(1222, 3)
        Me.btnExportar1.LookAndFeel.SkinName = "Blue"
        Me.btnExportar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportar1.Name = "btnExportar1"
        Me.btnExportar1.Size = New System.Drawing.Size(31, 30)
        Me.btnExportar1.TabIndex = 337
        Me.btnExportar1.Text = "Ver Detalle"
        '
        'btnExportar2
        '
        Me.btnExportar2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar2.Appearance.Options.UseFont = True
        Me.btnExportar2.Image = My.Resources.Resources.excel_24
        Me.btnExportar2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportar2.Location = New System.Drawing.Point(1222, 328)
        Me.btnExportar2.LookAndFeel.SkinName = "Blue"
        Me.btnExportar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportar2.Name = "btnExportar2"
        Me.btnExportar2.Size = New System.Drawing.Size(31, 30)
        Me.btnExportar2.TabIndex = 338
        Me.btnExportar2.Text = "Ver Detalle"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.Location = New System.Drawing.Point(12, 36)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado})
        Me.gcPrincipal.Size = New System.Drawing.Size(1241, 279)
        Me.gcPrincipal.TabIndex = 339
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn17, Me.GridColumn26, Me.GridColumn27, Me.GridColumn30, Me.GridColumn32, Me.GridColumn34, Me.GridColumn36, Me.GridColumn38, Me.GridColumn9, Me.GridColumn7, Me.GridColumn5, Me.GridColumn8, Me.GridColumn39, Me.GridColumn6, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn28, Me.GridColumn29, Me.GridColumn31, Me.GridColumn33, Me.GridColumn35, Me.GridColumn37, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "02"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.gvPrincipal.FormatRules.Add(GridFormatRule1)
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowFooter = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "IDTRANSACCION"
        Me.GridColumn1.FieldName = "IDTRANSACCION"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "DOCUMENTO"
        Me.GridColumn2.FieldName = "NUMERO_DOCUMENTO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "DESCRIPCION", "Total registros : {0: #,#0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 88
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "FECHA"
        Me.GridColumn3.DisplayFormat.FormatString = "g"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "FECHA_CREACION"
        Me.GridColumn3.GroupFormat.FormatString = "g"
        Me.GridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "CODIGO PADRE"
        Me.GridColumn4.FieldName = "CODIGO_PADRE"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 94
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "CODIGO PRODUCTO"
        Me.GridColumn17.FieldName = "CODIGO_PRODUCTO"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        Me.GridColumn17.Width = 118
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "NOMBRE PRODUCTO"
        Me.GridColumn26.FieldName = "PRODUCTO"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 4
        Me.GridColumn26.Width = 120
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn27.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn27.Caption = "CANTIDAD"
        Me.GridColumn27.FieldName = "CANTIDAD"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 5
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn30.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn30.Caption = "PRECIO"
        Me.GridColumn30.DisplayFormat.FormatString = "n"
        Me.GridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.FieldName = "PRECIO"
        Me.GridColumn30.GroupFormat.FormatString = "n"
        Me.GridColumn30.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 6
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn32.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn32.Caption = "IMPORTE DESCUENTO 1"
        Me.GridColumn32.DisplayFormat.FormatString = "n"
        Me.GridColumn32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn32.FieldName = "IMPORTE_DESCUENTO1"
        Me.GridColumn32.GroupFormat.FormatString = "n"
        Me.GridColumn32.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 7
        Me.GridColumn32.Width = 139
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn34.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn34.Caption = "IMPORTE DESCUENTO 2"
        Me.GridColumn34.DisplayFormat.FormatString = "n"
        Me.GridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.FieldName = "IMPORTE_DESCUENTO2"
        Me.GridColumn34.GroupFormat.FormatString = "n"
        Me.GridColumn34.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 8
        Me.GridColumn34.Width = 139
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn36.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn36.Caption = "IMPORTE GLOBAL PROPORCIONAL"
        Me.GridColumn36.DisplayFormat.FormatString = "n"
        Me.GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "IMPORTE_DESCUENTO3"
        Me.GridColumn36.GroupFormat.FormatString = "n"
        Me.GridColumn36.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 9
        Me.GridColumn36.Width = 139
        '
        'GridColumn38
        '
        Me.GridColumn38.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn38.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn38.Caption = "PRECIO_FINAL"
        Me.GridColumn38.DisplayFormat.FormatString = "n"
        Me.GridColumn38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn38.FieldName = "PRECIO_FINAL"
        Me.GridColumn38.GroupFormat.FormatString = "n"
        Me.GridColumn38.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 10
        Me.GridColumn38.Width = 90
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn9.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn9.Caption = "PORCENTAJE DESCUENTO"
        Me.GridColumn9.DisplayFormat.FormatString = "n"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "PORCENTAJE_DESCUENTO1"
        Me.GridColumn9.GroupFormat.FormatString = "n"
        Me.GridColumn9.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 11
        Me.GridColumn9.Width = 157
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn7.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn7.Caption = "GLOSA DESCUENTO POS"
        Me.GridColumn7.FieldName = "GLOSA_DESCUENTO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 12
        Me.GridColumn7.Width = 139
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn5.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn5.Caption = "IDMOTOR 1"
        Me.GridColumn5.FieldName = "IDMOTOR1"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 13
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn8.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn8.Caption = "DESCRIPCION MOTOR 1"
        Me.GridColumn8.FieldName = "DESCRIPCION1"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 14
        Me.GridColumn8.Width = 139
        '
        'GridColumn39
        '
        Me.GridColumn39.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn39.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn39.Caption = "PORCENTAJE DESCUENTO 1"
        Me.GridColumn39.DisplayFormat.FormatString = "n"
        Me.GridColumn39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn39.FieldName = "PORC_DESCUENTO"
        Me.GridColumn39.GroupFormat.FormatString = "n"
        Me.GridColumn39.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 15
        Me.GridColumn39.Width = 167
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn6.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn6.Caption = "PRECIO OFERTA 1"
        Me.GridColumn6.DisplayFormat.FormatString = "n"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "PRECIO_OFERTA"
        Me.GridColumn6.GroupFormat.FormatString = "n"
        Me.GridColumn6.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 16
        Me.GridColumn6.Width = 117
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn10.Caption = "IDMOTOR 2"
        Me.GridColumn10.FieldName = "IDMOTOR2"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 17
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn11.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn11.Caption = "DESCRIPCION MOTOR 2"
        Me.GridColumn11.FieldName = "DESCRIPCION2"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 18
        Me.GridColumn11.Width = 139
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn12.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn12.Caption = "PORCENTAJE DESCUENTO 2"
        Me.GridColumn12.DisplayFormat.FormatString = "n"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "PORCENTAJE_DESCUENTO2"
        Me.GridColumn12.GroupFormat.FormatString = "n"
        Me.GridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 19
        Me.GridColumn12.Width = 157
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn13.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn13.Caption = "IDMOTOR GLOBAL"
        Me.GridColumn13.FieldName = "IDMOTOR3"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 20
        Me.GridColumn13.Width = 120
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn14.Caption = "DESCRIPCION GLOBAL"
        Me.GridColumn14.FieldName = "DESCRIPCION3"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 21
        Me.GridColumn14.Width = 139
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn15.Caption = "PORCENTAJE DESCUENTO GLOBAL"
        Me.GridColumn15.DisplayFormat.FormatString = "n"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "PORCENTAJE_DESCUENTO3"
        Me.GridColumn15.GroupFormat.FormatString = "n"
        Me.GridColumn15.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 22
        Me.GridColumn15.Width = 157
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn16.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn16.Caption = "IMPORTE DESCUENTO GLOBAL"
        Me.GridColumn16.DisplayFormat.FormatString = "n"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "IMPORTE_DESCUENTO_GLOBAL"
        Me.GridColumn16.GroupFormat.FormatString = "n"
        Me.GridColumn16.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 23
        Me.GridColumn16.Width = 174
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "ORDEN"
        Me.GridColumn18.FieldName = "ORDEN"
        Me.GridColumn18.Name = "GridColumn18"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "MARCA"
        Me.GridColumn19.FieldName = "MARCA"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 26
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "IDSUCURSAL"
        Me.GridColumn20.FieldName = "IDSUCURSAL"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Width = 82
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "SUCURSAL"
        Me.GridColumn21.FieldName = "SUCURSAL"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 24
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "LINEA"
        Me.GridColumn22.FieldName = "LINEA"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 27
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "SUBLINEA"
        Me.GridColumn23.FieldName = "SUBLINEA"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 28
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "TEMPORADA"
        Me.GridColumn24.FieldName = "TEMPORADA"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 25
        Me.GridColumn24.Width = 80
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "CATEGORIA"
        Me.GridColumn25.FieldName = "CATEGORIA"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 29
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "COLECCION"
        Me.GridColumn28.FieldName = "COLECCION"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 31
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn29.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn29.Caption = "FECHA INICIO MOTOR 1"
        Me.GridColumn29.DisplayFormat.FormatString = "d"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn29.FieldName = "FECHA_INICIO_DESC1"
        Me.GridColumn29.GroupFormat.FormatString = "d"
        Me.GridColumn29.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 32
        Me.GridColumn29.Width = 139
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn31.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn31.Caption = "FECHA FIN MOTOR 1"
        Me.GridColumn31.DisplayFormat.FormatString = "d"
        Me.GridColumn31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn31.FieldName = "FECHA_FIN_DESC1"
        Me.GridColumn31.GroupFormat.FormatString = "d"
        Me.GridColumn31.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 33
        Me.GridColumn31.Width = 120
        '
        'GridColumn33
        '
        Me.GridColumn33.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn33.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn33.Caption = "FECHA INICIO MOTOR 2"
        Me.GridColumn33.DisplayFormat.FormatString = "d"
        Me.GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn33.FieldName = "FECHA_INICIO_DESC2"
        Me.GridColumn33.GroupFormat.FormatString = "d"
        Me.GridColumn33.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 34
        Me.GridColumn33.Width = 139
        '
        'GridColumn35
        '
        Me.GridColumn35.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn35.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn35.Caption = "FECHA FIN MOTOR 2"
        Me.GridColumn35.DisplayFormat.FormatString = "d"
        Me.GridColumn35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn35.FieldName = "FECHA_FIN_DESC2"
        Me.GridColumn35.GroupFormat.FormatString = "d"
        Me.GridColumn35.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 35
        Me.GridColumn35.Width = 120
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn37.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn37.Caption = "FECHA INICIO GLOBAL"
        Me.GridColumn37.DisplayFormat.FormatString = "d"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn37.FieldName = "FECHA_INICIO_DESC3"
        Me.GridColumn37.GroupFormat.FormatString = "d"
        Me.GridColumn37.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 36
        Me.GridColumn37.Width = 139
        '
        'GridColumn40
        '
        Me.GridColumn40.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn40.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn40.Caption = "FECHA FIN GLOBAL"
        Me.GridColumn40.DisplayFormat.FormatString = "d"
        Me.GridColumn40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn40.FieldName = "FECHA_FIN_DESC3"
        Me.GridColumn40.GroupFormat.FormatString = "d"
        Me.GridColumn40.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 37
        Me.GridColumn40.Width = 120
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "CODIGO MARCA"
        Me.GridColumn41.FieldName = "CODIGO_MARCA"
        Me.GridColumn41.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Width = 98
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "SUBCATEGORIA"
        Me.GridColumn42.FieldName = "SUBCATEGORIA"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 30
        Me.GridColumn42.Width = 97
        '
        'chkEstado
        '
        Me.chkEstado.AutoHeight = False
        Me.chkEstado.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.ValueChecked = "01"
        Me.chkEstado.ValueUnchecked = "02"
        '
        'gcPrincipal2
        '
        Me.gcPrincipal2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal2.Location = New System.Drawing.Point(12, 364)
        Me.gcPrincipal2.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal2.MainView = Me.gvPrincipal2
        Me.gcPrincipal2.Name = "gcPrincipal2"
        Me.gcPrincipal2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gcPrincipal2.Size = New System.Drawing.Size(1241, 223)
        Me.gcPrincipal2.TabIndex = 340
        Me.gcPrincipal2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal2})
        '
        'gvPrincipal2
        '
        Me.gvPrincipal2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal2.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84})
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "02"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.gvPrincipal2.FormatRules.Add(GridFormatRule2)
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
        Me.GridColumn43.Caption = "IDTRANSACCION"
        Me.GridColumn43.FieldName = "IDTRANSACCION"
        Me.GridColumn43.Name = "GridColumn43"
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "DOCUMENTO"
        Me.GridColumn44.FieldName = "NUMERO_DOCUMENTO"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "DESCRIPCION", "Total registros : {0: #,#0}")})
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 0
        Me.GridColumn44.Width = 88
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "FECHA"
        Me.GridColumn45.DisplayFormat.FormatString = "g"
        Me.GridColumn45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn45.FieldName = "FECHA_CREACION"
        Me.GridColumn45.GroupFormat.FormatString = "g"
        Me.GridColumn45.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 1
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "CODIGO PADRE"
        Me.GridColumn46.FieldName = "CODIGO_PADRE"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 2
        Me.GridColumn46.Width = 94
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "CODIGO PRODUCTO"
        Me.GridColumn47.FieldName = "CODIGO_PRODUCTO"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 3
        Me.GridColumn47.Width = 118
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "NOMBRE PRODUCTO"
        Me.GridColumn48.FieldName = "PRODUCTO"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 4
        Me.GridColumn48.Width = 120
        '
        'GridColumn49
        '
        Me.GridColumn49.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn49.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn49.Caption = "CANTIDAD"
        Me.GridColumn49.FieldName = "CANTIDAD"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 5
        '
        'GridColumn50
        '
        Me.GridColumn50.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn50.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn50.Caption = "PRECIO"
        Me.GridColumn50.DisplayFormat.FormatString = "n"
        Me.GridColumn50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn50.FieldName = "PRECIO"
        Me.GridColumn50.GroupFormat.FormatString = "n"
        Me.GridColumn50.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 6
        '
        'GridColumn51
        '
        Me.GridColumn51.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn51.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn51.Caption = "IMPORTE DESCUENTO 1"
        Me.GridColumn51.DisplayFormat.FormatString = "n"
        Me.GridColumn51.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn51.FieldName = "IMPORTE_DESCUENTO1"
        Me.GridColumn51.GroupFormat.FormatString = "n"
        Me.GridColumn51.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 7
        Me.GridColumn51.Width = 139
        '
        'GridColumn52
        '
        Me.GridColumn52.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn52.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn52.Caption = "IMPORTE DESCUENTO 2"
        Me.GridColumn52.DisplayFormat.FormatString = "n"
        Me.GridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn52.FieldName = "IMPORTE_DESCUENTO2"
        Me.GridColumn52.GroupFormat.FormatString = "n"
        Me.GridColumn52.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 8
        Me.GridColumn52.Width = 139
        '
        'GridColumn53
        '
        Me.GridColumn53.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn53.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn53.Caption = "IMPORTE GLOBAL PROPORCIONAL"
        Me.GridColumn53.DisplayFormat.FormatString = "n"
        Me.GridColumn53.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn53.FieldName = "IMPORTE_DESCUENTO3"
        Me.GridColumn53.GroupFormat.FormatString = "n"
        Me.GridColumn53.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 9
        Me.GridColumn53.Width = 139
        '
        'GridColumn54
        '
        Me.GridColumn54.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn54.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn54.Caption = "PRECIO_FINAL"
        Me.GridColumn54.DisplayFormat.FormatString = "n"
        Me.GridColumn54.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn54.FieldName = "PRECIO_FINAL"
        Me.GridColumn54.GroupFormat.FormatString = "n"
        Me.GridColumn54.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 10
        Me.GridColumn54.Width = 90
        '
        'GridColumn55
        '
        Me.GridColumn55.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn55.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn55.Caption = "PORCENTAJE DESCUENTO"
        Me.GridColumn55.DisplayFormat.FormatString = "n"
        Me.GridColumn55.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn55.FieldName = "PORCENTAJE_DESCUENTO1"
        Me.GridColumn55.GroupFormat.FormatString = "n"
        Me.GridColumn55.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 11
        Me.GridColumn55.Width = 157
        '
        'GridColumn56
        '
        Me.GridColumn56.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GridColumn56.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn56.Caption = "GLOSA DESCUENTO POS"
        Me.GridColumn56.FieldName = "GLOSA_DESCUENTO"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 12
        Me.GridColumn56.Width = 139
        '
        'GridColumn57
        '
        Me.GridColumn57.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn57.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn57.Caption = "IDMOTOR 1"
        Me.GridColumn57.FieldName = "IDMOTOR1"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 13
        '
        'GridColumn58
        '
        Me.GridColumn58.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn58.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn58.Caption = "DESCRIPCION MOTOR 1"
        Me.GridColumn58.FieldName = "DESCRIPCION1"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 14
        Me.GridColumn58.Width = 139
        '
        'GridColumn59
        '
        Me.GridColumn59.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn59.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn59.Caption = "PORCENTAJE DESCUENTO 1"
        Me.GridColumn59.DisplayFormat.FormatString = "n"
        Me.GridColumn59.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn59.FieldName = "PORC_DESCUENTO"
        Me.GridColumn59.GroupFormat.FormatString = "n"
        Me.GridColumn59.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 15
        Me.GridColumn59.Width = 167
        '
        'GridColumn60
        '
        Me.GridColumn60.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn60.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn60.Caption = "PRECIO OFERTA 1"
        Me.GridColumn60.DisplayFormat.FormatString = "n"
        Me.GridColumn60.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn60.FieldName = "PRECIO_OFERTA"
        Me.GridColumn60.GroupFormat.FormatString = "n"
        Me.GridColumn60.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 16
        Me.GridColumn60.Width = 117
        '
        'GridColumn61
        '
        Me.GridColumn61.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn61.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn61.Caption = "IDMOTOR 2"
        Me.GridColumn61.FieldName = "IDMOTOR2"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 17
        '
        'GridColumn62
        '
        Me.GridColumn62.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn62.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn62.Caption = "DESCRIPCION MOTOR 2"
        Me.GridColumn62.FieldName = "DESCRIPCION2"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 18
        Me.GridColumn62.Width = 139
        '
        'GridColumn63
        '
        Me.GridColumn63.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn63.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn63.Caption = "PORCENTAJE DESCUENTO 2"
        Me.GridColumn63.DisplayFormat.FormatString = "n"
        Me.GridColumn63.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn63.FieldName = "PORCENTAJE_DESCUENTO2"
        Me.GridColumn63.GroupFormat.FormatString = "n"
        Me.GridColumn63.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 19
        Me.GridColumn63.Width = 157
        '
        'GridColumn64
        '
        Me.GridColumn64.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn64.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn64.Caption = "IDMOTOR GLOBAL"
        Me.GridColumn64.FieldName = "IDMOTOR3"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 20
        Me.GridColumn64.Width = 120
        '
        'GridColumn65
        '
        Me.GridColumn65.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn65.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn65.Caption = "DESCRIPCION GLOBAL"
        Me.GridColumn65.FieldName = "DESCRIPCION3"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 21
        Me.GridColumn65.Width = 139
        '
        'GridColumn66
        '
        Me.GridColumn66.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn66.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn66.Caption = "PORCENTAJE DESCUENTO GLOBAL"
        Me.GridColumn66.DisplayFormat.FormatString = "n"
        Me.GridColumn66.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn66.FieldName = "PORCENTAJE_DESCUENTO3"
        Me.GridColumn66.GroupFormat.FormatString = "n"
        Me.GridColumn66.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 22
        Me.GridColumn66.Width = 157
        '
        'GridColumn67
        '
        Me.GridColumn67.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn67.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn67.Caption = "IMPORTE DESCUENTO GLOBAL"
        Me.GridColumn67.DisplayFormat.FormatString = "n"
        Me.GridColumn67.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn67.FieldName = "IMPORTE_DESCUENTO_GLOBAL"
        Me.GridColumn67.GroupFormat.FormatString = "n"
        Me.GridColumn67.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 23
        Me.GridColumn67.Width = 174
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "ORDEN"
        Me.GridColumn68.FieldName = "ORDEN"
        Me.GridColumn68.Name = "GridColumn68"
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "MARCA"
        Me.GridColumn69.FieldName = "MARCA"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 26
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "IDSUCURSAL"
        Me.GridColumn70.FieldName = "IDSUCURSAL"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.Width = 82
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "SUCURSAL"
        Me.GridColumn71.FieldName = "SUCURSAL"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 24
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "LINEA"
        Me.GridColumn72.FieldName = "LINEA"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 27
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "SUBLINEA"
        Me.GridColumn73.FieldName = "SUBLINEA"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 28
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "TEMPORADA"
        Me.GridColumn74.FieldName = "TEMPORADA"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 25
        Me.GridColumn74.Width = 80
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "CATEGORIA"
        Me.GridColumn75.FieldName = "CATEGORIA"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 29
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "COLECCION"
        Me.GridColumn76.FieldName = "COLECCION"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 31
        '
        'GridColumn77
        '
        Me.GridColumn77.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn77.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn77.Caption = "FECHA INICIO MOTOR 1"
        Me.GridColumn77.DisplayFormat.FormatString = "d"
        Me.GridColumn77.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn77.FieldName = "FECHA_INICIO_DESC1"
        Me.GridColumn77.GroupFormat.FormatString = "d"
        Me.GridColumn77.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 32
        Me.GridColumn77.Width = 139
        '
        'GridColumn78
        '
        Me.GridColumn78.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridColumn78.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn78.Caption = "FECHA FIN MOTOR 1"
        Me.GridColumn78.DisplayFormat.FormatString = "d"
        Me.GridColumn78.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn78.FieldName = "FECHA_FIN_DESC1"
        Me.GridColumn78.GroupFormat.FormatString = "d"
        Me.GridColumn78.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 33
        Me.GridColumn78.Width = 120
        '
        'GridColumn79
        '
        Me.GridColumn79.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn79.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn79.Caption = "FECHA INICIO MOTOR 2"
        Me.GridColumn79.DisplayFormat.FormatString = "d"
        Me.GridColumn79.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn79.FieldName = "FECHA_INICIO_DESC2"
        Me.GridColumn79.GroupFormat.FormatString = "d"
        Me.GridColumn79.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 34
        Me.GridColumn79.Width = 139
        '
        'GridColumn80
        '
        Me.GridColumn80.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GridColumn80.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn80.Caption = "FECHA FIN MOTOR 2"
        Me.GridColumn80.DisplayFormat.FormatString = "d"
        Me.GridColumn80.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn80.FieldName = "FECHA_FIN_DESC2"
        Me.GridColumn80.GroupFormat.FormatString = "d"
        Me.GridColumn80.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.Visible = True
        Me.GridColumn80.VisibleIndex = 35
        Me.GridColumn80.Width = 120
        '
        'GridColumn81
        '
        Me.GridColumn81.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn81.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn81.Caption = "FECHA INICIO GLOBAL"
        Me.GridColumn81.DisplayFormat.FormatString = "d"
        Me.GridColumn81.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn81.FieldName = "FECHA_INICIO_DESC3"
        Me.GridColumn81.GroupFormat.FormatString = "d"
        Me.GridColumn81.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 36
        Me.GridColumn81.Width = 139
        '
        'GridColumn82
        '
        Me.GridColumn82.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GridColumn82.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn82.Caption = "FECHA FIN GLOBAL"
        Me.GridColumn82.DisplayFormat.FormatString = "d"
        Me.GridColumn82.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn82.FieldName = "FECHA_FIN_DESC3"
        Me.GridColumn82.GroupFormat.FormatString = "d"
        Me.GridColumn82.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 37
        Me.GridColumn82.Width = 120
        '
        'GridColumn83
        '
        Me.GridColumn83.Caption = "CODIGO MARCA"
        Me.GridColumn83.FieldName = "CODIGO_MARCA"
        Me.GridColumn83.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.Width = 98
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "SUBCATEGORIA"
        Me.GridColumn84.FieldName = "SUBCATEGORIA"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.Visible = True
        Me.GridColumn84.VisibleIndex = 30
        Me.GridColumn84.Width = 97
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "01"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "02"
        '
        'MotorPromocionesReporteVentas2_Detalle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1265, 628)
        Me.Controls.Add(Me.gcPrincipal2)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.btnExportar2)
        Me.Controls.Add(Me.btnExportar1)
        Me.Controls.Add(Me.lblmensaje2)
        Me.Controls.Add(Me.lblmensaje1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MotorPromocionesReporteVentas2_Detalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DetalleDescuentoCliente"
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblmensaje1 As System.Windows.Forms.Label
    Friend WithEvents lblmensaje2 As System.Windows.Forms.Label
    Friend WithEvents btnExportar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportar2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gcPrincipal2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
