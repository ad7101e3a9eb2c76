<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Plantilla_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Plantilla_Edit))
        Me.txtDec1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cbUM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cbPartida = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.XrDesignDockManager1 = New DevExpress.XtraReports.UserDesigner.XRDesignDockManager(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.FieldListDockPanel1 = New DevExpress.XtraReports.UserDesigner.FieldListDockPanel()
        Me.FieldListDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.XrDesignPanel1 = New DevExpress.XtraReports.UserDesigner.XRDesignPanel()
        Me.ReportExplorerDockPanel1 = New DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel()
        Me.ReportExplorerDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.PropertyGridDockPanel1 = New DevExpress.XtraReports.UserDesigner.PropertyGridDockPanel()
        Me.PropertyGridDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.ToolBoxDockPanel1 = New DevExpress.XtraReports.UserDesigner.ToolBoxDockPanel()
        Me.ToolBoxDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar3 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.XrDesignRibbonController1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonController(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.CommandBarItem1 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem2 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem3 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem4 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem5 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem6 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem7 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem8 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem9 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem10 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem11 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem12 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem13 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem14 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem15 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem16 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem17 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem18 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem19 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem20 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem21 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem22 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem23 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem24 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem25 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem26 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandColorBarItem1 = New DevExpress.XtraReports.UserDesigner.CommandColorBarItem()
        Me.CommandColorBarItem2 = New DevExpress.XtraReports.UserDesigner.CommandColorBarItem()
        Me.CommandBarItem27 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem28 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem29 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem30 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem31 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem180 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem33 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem34 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem35 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem36 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem37 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem38 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem39 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem40 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem41 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem42 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem43 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem44 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem45 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RecentlyUsedItemsComboBox1 = New DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.DesignRepositoryItemComboBox1 = New DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox()
        Me.BarDockPanelsListItem1 = New DevExpress.XtraReports.UserDesigner.BarDockPanelsListItem()
        Me.ScriptsCommandBarItem1 = New DevExpress.XtraReports.UserDesigner.ScriptsCommandBarItem()
        Me.CommandBarItem46 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem47 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem48 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem49 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem50 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.XrDesignBarButtonGroup1 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup2 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup3 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup4 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup5 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup6 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup7 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup8 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup9 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem21 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem22 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem25 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem26 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem27 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem28 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem29 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem30 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem31 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem32 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem33 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem34 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem35 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem36 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem37 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem38 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem39 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem40 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem41 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem42 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem43 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem44 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem45 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem46 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem47 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.txtPlantilla = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.chEstado = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chPredeterminado = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarButtonItem()
        Me.XrDesignRibbonPage1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage()
        Me.XrDesignRibbonPageGroup1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.XrDesignRibbonPageGroup2 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup3 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup4 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup5 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup6 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup7 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup8 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.PrintPreviewRibbonPage1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage()
        Me.PrintPreviewRibbonPageGroup1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup3 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup5 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup6 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup7 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.XrHtmlRibbonPage1 = New DevExpress.XtraReports.UserDesigner.XRHtmlRibbonPage()
        Me.XrDesignRibbonPageGroup9 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        CType(Me.txtDec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrDesignDockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer1.SuspendLayout()
        Me.FieldListDockPanel1.SuspendLayout()
        CType(Me.XrDesignPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportExplorerDockPanel1.SuspendLayout()
        Me.PropertyGridDockPanel1.SuspendLayout()
        Me.ToolBoxDockPanel1.SuspendLayout()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrDesignRibbonController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDec1
        '
        Me.txtDec1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtDec1.Appearance.Options.UseFont = True
        Me.txtDec1.Appearance.Options.UseTextOptions = True
        Me.txtDec1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDec1.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtDec1.AppearanceDisabled.Options.UseFont = True
        Me.txtDec1.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtDec1.AppearanceFocused.Options.UseFont = True
        Me.txtDec1.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtDec1.AppearanceReadOnly.Options.UseFont = True
        Me.txtDec1.AutoHeight = False
        Me.txtDec1.DisplayFormat.FormatString = "n"
        Me.txtDec1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec1.EditFormat.FormatString = "n"
        Me.txtDec1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec1.Mask.EditMask = "n"
        Me.txtDec1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDec1.Mask.UseMaskAsDisplayFormat = True
        Me.txtDec1.Name = "txtDec1"
        '
        'check
        '
        Me.check.AutoHeight = False
        Me.check.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check.Name = "check"
        Me.check.ValueChecked = "S"
        Me.check.ValueUnchecked = "N"
        '
        'cbUM
        '
        Me.cbUM.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUM.Appearance.Options.UseFont = True
        Me.cbUM.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbUM.AppearanceDisabled.Options.UseFont = True
        Me.cbUM.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbUM.AppearanceDropDown.Options.UseFont = True
        Me.cbUM.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbUM.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbUM.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbUM.AppearanceFocused.Options.UseFont = True
        Me.cbUM.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbUM.AppearanceReadOnly.Options.UseFont = True
        Me.cbUM.AutoHeight = False
        Me.cbUM.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbUM.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cbUM.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("unidad_medida", "unidad_medida"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbUM.DisplayMember = "abreviado"
        Me.cbUM.Name = "cbUM"
        Me.cbUM.NullText = ""
        Me.cbUM.ShowFooter = False
        Me.cbUM.ShowHeader = False
        Me.cbUM.ShowLines = False
        Me.cbUM.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbUM.ValueMember = "codigo_unimed"
        '
        'txtDec
        '
        Me.txtDec.Appearance.Options.UseTextOptions = True
        Me.txtDec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDec.AutoHeight = False
        Me.txtDec.DisplayFormat.FormatString = "n"
        Me.txtDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.EditFormat.FormatString = "n"
        Me.txtDec.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.Mask.EditMask = "n"
        Me.txtDec.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDec.Mask.UseMaskAsDisplayFormat = True
        Me.txtDec.Name = "txtDec"
        '
        'txt
        '
        Me.txt.AutoHeight = False
        Me.txt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt.Name = "txt"
        '
        'cbPartida
        '
        Me.cbPartida.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbPartida.Appearance.Options.UseFont = True
        Me.cbPartida.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbPartida.AppearanceDisabled.Options.UseFont = True
        Me.cbPartida.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbPartida.AppearanceDropDown.Options.UseFont = True
        Me.cbPartida.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbPartida.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbPartida.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbPartida.AppearanceFocused.Options.UseFont = True
        Me.cbPartida.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbPartida.AppearanceReadOnly.Options.UseFont = True
        Me.cbPartida.AutoHeight = False
        Me.cbPartida.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbPartida.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cbPartida.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("partida", "partida"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("partida_nombre", "partida_nombre")})
        Me.cbPartida.DisplayMember = "partida_nombre"
        Me.cbPartida.Name = "cbPartida"
        Me.cbPartida.NullText = ""
        Me.cbPartida.ShowFooter = False
        Me.cbPartida.ShowHeader = False
        Me.cbPartida.ShowLines = False
        Me.cbPartida.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbPartida.ValueMember = "partida"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarManager1
        '
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.XrDesignDockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 93
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2, Me.RepositoryItemMarqueeProgressBar3})
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Options.UseFont = True
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(910, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 590)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(910, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 590)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(910, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 590)
        '
        'XrDesignDockManager1
        '
        Me.XrDesignDockManager1.Controller = Me.BarAndDockingController1
        Me.XrDesignDockManager1.Form = Me
        Me.XrDesignDockManager1.ImageStream = CType(resources.GetObject("XrDesignDockManager1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.XrDesignDockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1, Me.ToolBoxDockPanel1})
        Me.XrDesignDockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        Me.XrDesignDockManager1.XRDesignPanel = Me.XrDesignPanel1
        '
        'panelContainer1
        '
        Me.panelContainer1.ActiveChild = Me.FieldListDockPanel1
        Me.panelContainer1.Controls.Add(Me.ReportExplorerDockPanel1)
        Me.panelContainer1.Controls.Add(Me.FieldListDockPanel1)
        Me.panelContainer1.Controls.Add(Me.PropertyGridDockPanel1)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.FloatVertical = True
        Me.panelContainer1.ID = New System.Guid("07d0b151-e1e8-4638-9d70-309d4b95f4f5")
        Me.panelContainer1.ImageIndex = 0
        Me.panelContainer1.Location = New System.Drawing.Point(660, 148)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(250, 200)
        Me.panelContainer1.Size = New System.Drawing.Size(250, 418)
        Me.panelContainer1.Tabbed = True
        Me.panelContainer1.Text = "panelContainer1"
        '
        'FieldListDockPanel1
        '
        Me.FieldListDockPanel1.Controls.Add(Me.FieldListDockPanel1_Container)
        Me.FieldListDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.FieldListDockPanel1.ID = New System.Guid("faf69838-a93f-4114-83e8-d0d09cc5ce95")
        Me.FieldListDockPanel1.ImageIndex = 0
        Me.FieldListDockPanel1.Location = New System.Drawing.Point(3, 29)
        Me.FieldListDockPanel1.Name = "FieldListDockPanel1"
        Me.FieldListDockPanel1.OriginalSize = New System.Drawing.Size(244, 365)
        Me.FieldListDockPanel1.Size = New System.Drawing.Size(244, 364)
        Me.FieldListDockPanel1.Text = "Field List"
        Me.FieldListDockPanel1.XRDesignPanel = Me.XrDesignPanel1
        '
        'FieldListDockPanel1_Container
        '
        Me.FieldListDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.FieldListDockPanel1_Container.Name = "FieldListDockPanel1_Container"
        Me.FieldListDockPanel1_Container.Size = New System.Drawing.Size(244, 364)
        Me.FieldListDockPanel1_Container.TabIndex = 0
        '
        'XrDesignPanel1
        '
        Me.XrDesignPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XrDesignPanel1.Location = New System.Drawing.Point(165, 148)
        Me.XrDesignPanel1.Name = "XrDesignPanel1"
        Me.XrDesignPanel1.Size = New System.Drawing.Size(495, 418)
        Me.XrDesignPanel1.TabIndex = 266
        '
        'ReportExplorerDockPanel1
        '
        Me.ReportExplorerDockPanel1.Controls.Add(Me.ReportExplorerDockPanel1_Container)
        Me.ReportExplorerDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.ReportExplorerDockPanel1.ID = New System.Guid("fb3ec6cc-3b9b-4b9c-91cf-cff78c1edbf1")
        Me.ReportExplorerDockPanel1.ImageIndex = 3
        Me.ReportExplorerDockPanel1.Location = New System.Drawing.Point(3, 29)
        Me.ReportExplorerDockPanel1.Name = "ReportExplorerDockPanel1"
        Me.ReportExplorerDockPanel1.OriginalSize = New System.Drawing.Size(244, 365)
        Me.ReportExplorerDockPanel1.Size = New System.Drawing.Size(244, 364)
        Me.ReportExplorerDockPanel1.Text = "Report Explorer"
        Me.ReportExplorerDockPanel1.XRDesignPanel = Me.XrDesignPanel1
        '
        'ReportExplorerDockPanel1_Container
        '
        Me.ReportExplorerDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.ReportExplorerDockPanel1_Container.Name = "ReportExplorerDockPanel1_Container"
        Me.ReportExplorerDockPanel1_Container.Size = New System.Drawing.Size(244, 364)
        Me.ReportExplorerDockPanel1_Container.TabIndex = 0
        '
        'PropertyGridDockPanel1
        '
        Me.PropertyGridDockPanel1.Controls.Add(Me.PropertyGridDockPanel1_Container)
        Me.PropertyGridDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.PropertyGridDockPanel1.FloatVertical = True
        Me.PropertyGridDockPanel1.ID = New System.Guid("b38d12c3-cd06-4dec-b93d-63a0088e495a")
        Me.PropertyGridDockPanel1.ImageIndex = 2
        Me.PropertyGridDockPanel1.Location = New System.Drawing.Point(3, 29)
        Me.PropertyGridDockPanel1.Name = "PropertyGridDockPanel1"
        Me.PropertyGridDockPanel1.OriginalSize = New System.Drawing.Size(244, 365)
        Me.PropertyGridDockPanel1.Size = New System.Drawing.Size(244, 364)
        Me.PropertyGridDockPanel1.Text = "Property Grid"
        Me.PropertyGridDockPanel1.XRDesignPanel = Me.XrDesignPanel1
        '
        'PropertyGridDockPanel1_Container
        '
        Me.PropertyGridDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.PropertyGridDockPanel1_Container.Name = "PropertyGridDockPanel1_Container"
        Me.PropertyGridDockPanel1_Container.Size = New System.Drawing.Size(244, 364)
        Me.PropertyGridDockPanel1_Container.TabIndex = 0
        '
        'ToolBoxDockPanel1
        '
        Me.ToolBoxDockPanel1.Controls.Add(Me.ToolBoxDockPanel1_Container)
        Me.ToolBoxDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.ToolBoxDockPanel1.ID = New System.Guid("161a5a1a-d9b9-4f06-9ac4-d0c3e507c54f")
        Me.ToolBoxDockPanel1.ImageIndex = 4
        Me.ToolBoxDockPanel1.Location = New System.Drawing.Point(0, 148)
        Me.ToolBoxDockPanel1.Name = "ToolBoxDockPanel1"
        Me.ToolBoxDockPanel1.OriginalSize = New System.Drawing.Size(165, 200)
        Me.ToolBoxDockPanel1.Size = New System.Drawing.Size(165, 418)
        Me.ToolBoxDockPanel1.Text = "Tool Box"
        Me.ToolBoxDockPanel1.XRDesignPanel = Me.XrDesignPanel1
        '
        'ToolBoxDockPanel1_Container
        '
        Me.ToolBoxDockPanel1_Container.Location = New System.Drawing.Point(3, 29)
        Me.ToolBoxDockPanel1_Container.Name = "ToolBoxDockPanel1_Container"
        Me.ToolBoxDockPanel1_Container.Size = New System.Drawing.Size(159, 386)
        Me.ToolBoxDockPanel1_Container.TabIndex = 0
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.UseParentBackground = True
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        Me.RepositoryItemMarqueeProgressBar2.UseParentBackground = True
        '
        'RepositoryItemMarqueeProgressBar3
        '
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar3.Name = "RepositoryItemMarqueeProgressBar3"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style8
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-119, 293)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 186
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        '
        'XrDesignRibbonController1
        '
        Me.XrDesignRibbonController1.RibbonControl = Me.RibbonControl1
        Me.XrDesignRibbonController1.RibbonStatusBar = Nothing
        Me.XrDesignRibbonController1.XRDesignDockManager = Me.XrDesignDockManager1
        Me.XrDesignRibbonController1.XRDesignPanel = Me.XrDesignPanel1
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.Controller = Me.BarAndDockingController1
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.ExpandCollapseItem.Name = ""
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockPanelsListItem1 As DevExpress.XtraReports.UserDesigner.BarDockPanelsListItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents cbPartida As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cbUM As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CommandBarItem1 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem10 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem11 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem12 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem13 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem14 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem15 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem16 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem17 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem18 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem19 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem2 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem20 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem21 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem22 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem23 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem24 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem25 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem26 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem27 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem28 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem29 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem3 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem30 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem31 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem33 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem34 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem35 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem36 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem37 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem38 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem39 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem4 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem40 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem41 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem42 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem43 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem44 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem45 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem46 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem47 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem48 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem49 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem5 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem50 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem6 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem7 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem8 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem9 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandColorBarItem1 As DevExpress.XtraReports.UserDesigner.CommandColorBarItem
    Friend WithEvents CommandColorBarItem2 As DevExpress.XtraReports.UserDesigner.CommandColorBarItem
    Private components As System.ComponentModel.IContainer
    Friend WithEvents DesignRepositoryItemComboBox1 As DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem16 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem18 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem19 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem20 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem21 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem22 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem23 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem24 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem25 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem26 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem27 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem28 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem29 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem30 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem31 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem32 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem33 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem34 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem35 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem36 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem37 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem38 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem39 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem40 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem41 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem42 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem43 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem44 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem45 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem46 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem47 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents RecentlyUsedItemsComboBox1 As DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ScriptsCommandBarItem1 As DevExpress.XtraReports.UserDesigner.ScriptsCommandBarItem
    Friend WithEvents txt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtDec1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents XrDesignBarButtonGroup1 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup2 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup3 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup4 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup5 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup6 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup7 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup8 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup9 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignRibbonController1 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonController
    Friend WithEvents XrDesignRibbonPage1 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
End Class
