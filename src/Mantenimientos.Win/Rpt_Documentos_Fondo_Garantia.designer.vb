<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rpt_Documentos_Fondo_Garantia
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Documentos_Fondo_Garantia))
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary38 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary40 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary41 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary42 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary43 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary44 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary45 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary46 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary47 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary48 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary49 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary50 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary51 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary52 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary53 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary54 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary55 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary56 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary57 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary58 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary59 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary60 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary61 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary62 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary63 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Detail = New DevExpress.XtraReports.UI.DetailBand
        XrTable1 = New DevExpress.XtraReports.UI.XRTable
        XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        XrPageInfo3 = New DevExpress.XtraReports.UI.XRPageInfo
        XrTable7 = New DevExpress.XtraReports.UI.XRTable
        XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        fecha_fin = New DevExpress.XtraReports.Parameters.Parameter
        XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        fecha_inicio = New DevExpress.XtraReports.Parameters.Parameter
        XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        SqlConnection1 = New System.Data.SqlClient.SqlConnection
        SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter
        GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        txtPorcFGSolesProveedor = New DevExpress.XtraReports.UI.XRLabel
        XrLine1 = New DevExpress.XtraReports.UI.XRLine
        txtFGDolaresProveedor = New DevExpress.XtraReports.UI.XRLabel
        XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        txtTotalSolesProveedor = New DevExpress.XtraReports.UI.XRLabel
        txtFGSolesProveedor = New DevExpress.XtraReports.UI.XRLabel
        XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        txtTotalDolaresProveedor = New DevExpress.XtraReports.UI.XRLabel
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        txtPorcFGDolaresProveedor = New DevExpress.XtraReports.UI.XRLabel
        GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand
        txtPorcFGSolesProyecto = New DevExpress.XtraReports.UI.XRLabel
        txtPorcFGDolaresProyecto = New DevExpress.XtraReports.UI.XRLabel
        XrLine3 = New DevExpress.XtraReports.UI.XRLine
        txtFGDolaresProyecto = New DevExpress.XtraReports.UI.XRLabel
        XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        txtTotalSolesProyecto = New DevExpress.XtraReports.UI.XRLabel
        txtFGSolesProyecto = New DevExpress.XtraReports.UI.XRLabel
        XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        txtTotalDolaresProyecto = New DevExpress.XtraReports.UI.XRLabel
        XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        GroupFooter4 = New DevExpress.XtraReports.UI.GroupFooterBand
        txtPorcFGSolesGeneral = New DevExpress.XtraReports.UI.XRLabel
        txtFGDolaresGeneral = New DevExpress.XtraReports.UI.XRLabel
        XrLabel47 = New DevExpress.XtraReports.UI.XRLabel
        txtTotalSolesGeneral = New DevExpress.XtraReports.UI.XRLabel
        txtFGSolesGeneral = New DevExpress.XtraReports.UI.XRLabel
        XrLabel44 = New DevExpress.XtraReports.UI.XRLabel
        txtTotalDolaresGeneral = New DevExpress.XtraReports.UI.XRLabel
        XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        txtPorcFGDolaresGeneral = New DevExpress.XtraReports.UI.XRLabel
        FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule
        DT_Cuentas_Por_Pagar1 = New Reportes.Win.DT_Cuentas_Por_Pagar
        TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand
        BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand
        CType(XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DT_Cuentas_Por_Pagar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 40.0!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(603.6249!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2055.375!, 40.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell21, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell6, Me.XrTableCell18, Me.XrTableCell15, Me.XrTableCell14, Me.XrTableCell13, Me.XrTableCell12, Me.XrTableCell2})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseBorders = False
        Me.XrTableRow2.Weight = 132.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.doc")})
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UsePadding = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell10.Summary = XrSummary1
        Me.XrTableCell10.Text = "[doc]"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell10.Weight = 0.277925639251573R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fecha", "{0:dd-MM-yyyy}")})
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UsePadding = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell11.Summary = XrSummary2
        Me.XrTableCell11.Text = "[fecha]"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell11.Weight = 0.19322448973461634R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.mon")})
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell21.Summary = XrSummary3
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell21.Weight = 0.08867151891074418R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_dolares", "{0:n}")})
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UsePadding = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell16.Summary = XrSummary4
        Me.XrTableCell16.Text = "[total_dolares]"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell16.Weight = 0.24483926450671353R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_dolares", "{0:n}")})
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UsePadding = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        XrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell17.Summary = XrSummary5
        Me.XrTableCell17.Text = "XrTableCell17"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell17.Weight = 0.24483925615224628R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.porcentaje_fondo_garantia_dolares", "{0:0.00%}")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell6.Summary = XrSummary6
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell6.Weight = 0.17734302950931527R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_dolares", "{0:n}")})
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UsePadding = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell18.Summary = XrSummary7
        Me.XrTableCell18.Text = "XrTableCell18"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell18.Weight = 0.24483925782404403R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_soles", "{0:n}")})
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UsePadding = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell15.Summary = XrSummary8
        Me.XrTableCell15.Text = "XrTableCell15"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell15.Weight = 0.2448392662049154R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_soles", "{0:n}")})
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UsePadding = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell14.Summary = XrSummary9
        Me.XrTableCell14.Text = "XrTableCell14"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell14.Weight = 0.24483926620491528R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.porcentaje_fondo_garantia_soles", "{0:0.00%}")})
        Me.XrTableCell13.Dpi = 254.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UsePadding = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell13.Summary = XrSummary10
        Me.XrTableCell13.Text = "[porcentaje_fondo_garantia_soles]"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell13.Weight = 0.1773430310581839R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_soles", "{0:n}")})
        Me.XrTableCell12.Dpi = 254.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UsePadding = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell12.Summary = XrSummary11
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell12.Weight = 0.24483925937291262R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.estado")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        XrSummary12.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell2.Summary = XrSummary12
        Me.XrTableCell2.Text = "[estado]"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell2.Weight = 0.33665430462192053R
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo3, Me.XrTable7, Me.XrLabel24, Me.XrLabel25, Me.XrLabel35, Me.XrLabel34, Me.XrLabel33, Me.XrLabel32, Me.XrLabel6, Me.XrLabel2, Me.XrLabel4, Me.XrLabel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 306.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportHeader
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Pág. {0} de {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(2394.0!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.NumberOfTotal
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(265.0!, 40.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        '
        'XrPageInfo3
        '
        Me.XrPageInfo3.Dpi = 254.0!
        Me.XrPageInfo3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo3.Format = "{0:dd-MM-yyyy   hh:mm tt}"
        Me.XrPageInfo3.LocationFloat = New DevExpress.Utils.PointFloat(2394.0!, 40.0!)
        Me.XrPageInfo3.Name = "XrPageInfo3"
        Me.XrPageInfo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo3.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo3.SizeF = New System.Drawing.SizeF(265.0!, 40.0!)
        Me.XrPageInfo3.StylePriority.UseFont = False
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(603.625!, 265.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(2055.375!, 41.0!)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell3, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell4, Me.XrTableCell35, Me.XrTableCell9, Me.XrTableCell8, Me.XrTableCell5, Me.XrTableCell7, Me.XrTableCell1})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 132.0R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.BorderWidth = 1.0!
        Me.XrTableCell30.Dpi = 254.0!
        Me.XrTableCell30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseBorderWidth = False
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        XrSummary13.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell30.Summary = XrSummary13
        Me.XrTableCell30.Text = "Documento"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell30.Weight = 0.25138595421474774R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.BorderWidth = 1.0!
        Me.XrTableCell31.Dpi = 254.0!
        Me.XrTableCell31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseBorderWidth = False
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        XrSummary14.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell31.Summary = XrSummary14
        Me.XrTableCell31.Text = "Fecha"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell31.Weight = 0.17477296082602806R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        XrSummary15.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell3.Summary = XrSummary15
        Me.XrTableCell3.Text = "Mon."
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell3.Weight = 0.08020406527147188R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.BorderWidth = 1.0!
        Me.XrTableCell33.Dpi = 254.0!
        Me.XrTableCell33.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.StylePriority.UseBorderWidth = False
        Me.XrTableCell33.StylePriority.UseFont = False
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        XrSummary16.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell33.Summary = XrSummary16
        Me.XrTableCell33.Text = "Monto Total"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell33.Weight = 0.22145898129799127R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.BorderWidth = 1.0!
        Me.XrTableCell34.Dpi = 254.0!
        Me.XrTableCell34.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseBorderWidth = False
        Me.XrTableCell34.StylePriority.UseFont = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        XrSummary17.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell34.Summary = XrSummary17
        Me.XrTableCell34.Text = "Fondo G."
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell34.Weight = 0.22145898714637305R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        XrSummary18.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell4.Summary = XrSummary18
        Me.XrTableCell4.Text = "% F.G."
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell4.Weight = 0.16040813892835912R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell35.BorderWidth = 1.0!
        Me.XrTableCell35.Dpi = 254.0!
        Me.XrTableCell35.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.StylePriority.UseBorderWidth = False
        Me.XrTableCell35.StylePriority.UseFont = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        XrSummary19.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell35.Summary = XrSummary19
        Me.XrTableCell35.Text = "Neto a Pagar"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell35.Weight = 0.2214589943122618R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        XrSummary20.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell9.Summary = XrSummary20
        Me.XrTableCell9.Text = "Monto Total"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell9.Weight = 0.22145898799887875R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        XrSummary21.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell8.Summary = XrSummary21
        Me.XrTableCell8.Text = "Fondo G."
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell8.Weight = 0.22145898799887892R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        XrSummary22.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell5.Summary = XrSummary22
        Me.XrTableCell5.Text = "% F.G."
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell5.Weight = 0.16040812691135808R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        XrSummary23.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell7.Summary = XrSummary23
        Me.XrTableCell7.Text = "Neto a Pagar"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell7.Weight = 0.22145898229526093R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        XrSummary24.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell1.Summary = XrSummary24
        Me.XrTableCell1.Text = "Estado"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell1.Weight = 0.3045063776941369R
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(1023.625!, 225.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(692.0!, 40.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        XrSummary25.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel24.Summary = XrSummary25
        Me.XrLabel24.Text = "Dolares (US$)"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(1715.625!, 225.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(689.0!, 40.0!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary26.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel25.Summary = XrSummary26
        Me.XrLabel25.Text = "Soles (S/.)"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel35
        '
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.fecha_fin, "Text", "{0:dd-MM-yyyy}")})
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(1310.0!, 146.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(146.0!, 40.0!)
        Me.XrLabel35.StylePriority.UseFont = False
        XrSummary27.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel35.Summary = XrSummary27
        Me.XrLabel35.Text = "XrLabel35"
        '
        'fecha_fin
        '
        Me.fecha_fin.Name = "fecha_fin"
        Me.fecha_fin.Value = New Date(CType(0, Long))
        Me.fecha_fin.Visible = False
        '
        'XrLabel34
        '
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(1257.0!, 146.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(53.0!, 40.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        XrSummary28.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel34.Summary = XrSummary28
        Me.XrLabel34.Text = "Al :"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.fecha_inicio, "Text", "{0:dd-MM-yyyy}")})
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(1032.0!, 146.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(146.0!, 40.0!)
        Me.XrLabel33.StylePriority.UseFont = False
        XrSummary29.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel33.Summary = XrSummary29
        Me.XrLabel33.Text = "XrLabel33"
        '
        'fecha_inicio
        '
        Me.fecha_inicio.Name = "fecha_inicio"
        Me.fecha_inicio.Value = New Date(CType(0, Long))
        Me.fecha_inicio.Visible = False
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(966.0!, 146.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(66.0!, 40.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        XrSummary30.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel32.Summary = XrSummary30
        Me.XrLabel32.Text = "Del :"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1005.0!, 106.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(661.0!, 40.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        XrSummary31.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel6.Summary = XrSummary31
        Me.XrLabel6.Text = "FONDOS DE GARANTIA"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.ruc")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(79.0!, 40.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1349.0!, 40.0!)
        XrSummary32.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel2.Summary = XrSummary32
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(79.0!, 40.0!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary33.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel4.Summary = XrSummary33
        Me.XrLabel4.Text = "RUC :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.empresa")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(2381.0!, 40.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        XrSummary34.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel1.Summary = XrSummary34
        Me.XrLabel1.Text = "XrLabel1"
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = resources.GetString("SqlSelectCommand1.CommandText")
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "Data Source=.;Initial Catalog=mb;Persist Security Info=True;User ID=sa;Password=" & _
            "<password>"
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("proyecto", "proyecto"), New System.Data.Common.DataColumnMapping("persona", "persona"), New System.Data.Common.DataColumnMapping("doc", "doc"), New System.Data.Common.DataColumnMapping("mon", "mon"), New System.Data.Common.DataColumnMapping("estado", "estado"), New System.Data.Common.DataColumnMapping("fecha", "fecha"), New System.Data.Common.DataColumnMapping("idproyecto", "idproyecto"), New System.Data.Common.DataColumnMapping("idpersona", "idpersona"), New System.Data.Common.DataColumnMapping("empresa", "empresa"), New System.Data.Common.DataColumnMapping("ruc", "ruc"), New System.Data.Common.DataColumnMapping("total_dolares", "total_dolares"), New System.Data.Common.DataColumnMapping("total_soles", "total_soles"), New System.Data.Common.DataColumnMapping("fondo_garantia" & _
                        "_dolares", "fondo_garantia_dolares"), New System.Data.Common.DataColumnMapping("fondo_garantia_soles", "fondo_garantia_soles"), New System.Data.Common.DataColumnMapping("neto_pagar_dolares", "neto_pagar_dolares"), New System.Data.Common.DataColumnMapping("neto_pagar_soles", "neto_pagar_soles"), New System.Data.Common.DataColumnMapping("porcentaje_fondo_garantia_dolares", "porcentaje_fondo_garantia_dolares"), New System.Data.Common.DataColumnMapping("porcentaje_fondo_garantia_soles", "porcentaje_fondo_garantia_soles")})})
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel39})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("idproyecto", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.None
        Me.GroupHeader1.HeightF = 42.41667!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel39
        '
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.proyecto")})
        Me.XrLabel39.Dpi = 254.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(2662.0!, 42.41667!)
        Me.XrLabel39.StylePriority.UseFont = False
        XrSummary35.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel39.Summary = XrSummary35
        Me.XrLabel39.Text = "XrLabel39"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("idpersona", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader2.HeightF = 41.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.persona")})
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(252.0!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(2406.0!, 41.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        XrSummary36.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel5.Summary = XrSummary36
        Me.XrLabel5.Text = "XrLabel5"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtPorcFGSolesProveedor, Me.XrLine1, Me.txtFGDolaresProveedor, Me.XrLabel12, Me.txtTotalSolesProveedor, Me.txtFGSolesProveedor, Me.XrLabel9, Me.txtTotalDolaresProveedor, Me.XrLabel3, Me.txtPorcFGDolaresProveedor})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.None
        Me.GroupFooter1.HeightF = 116.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'txtPorcFGSolesProveedor
        '
        Me.txtPorcFGSolesProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcFGSolesProveedor.CanGrow = False
        Me.txtPorcFGSolesProveedor.Dpi = 254.0!
        Me.txtPorcFGSolesProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcFGSolesProveedor.LocationFloat = New DevExpress.Utils.PointFloat(2082.625!, 38.00003!)
        Me.txtPorcFGSolesProveedor.Name = "txtPorcFGSolesProveedor"
        Me.txtPorcFGSolesProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcFGSolesProveedor.SizeF = New System.Drawing.SizeF(134.0!, 41.0!)
        Me.txtPorcFGSolesProveedor.StylePriority.UseBorders = False
        Me.txtPorcFGSolesProveedor.StylePriority.UseFont = False
        Me.txtPorcFGSolesProveedor.StylePriority.UsePadding = False
        Me.txtPorcFGSolesProveedor.StylePriority.UseTextAlignment = False
        XrSummary37.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary37.IgnoreNullValues = True
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcFGSolesProveedor.Summary = XrSummary37
        Me.txtPorcFGSolesProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2659.0!, 26.0!)
        '
        'txtFGDolaresProveedor
        '
        Me.txtFGDolaresProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFGDolaresProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_dolares")})
        Me.txtFGDolaresProveedor.Dpi = 254.0!
        Me.txtFGDolaresProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtFGDolaresProveedor.LocationFloat = New DevExpress.Utils.PointFloat(1208.625!, 38.00003!)
        Me.txtFGDolaresProveedor.Name = "txtFGDolaresProveedor"
        Me.txtFGDolaresProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtFGDolaresProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtFGDolaresProveedor.StylePriority.UseBorders = False
        Me.txtFGDolaresProveedor.StylePriority.UseFont = False
        Me.txtFGDolaresProveedor.StylePriority.UsePadding = False
        Me.txtFGDolaresProveedor.StylePriority.UseTextAlignment = False
        XrSummary38.FormatString = "{0:n}"
        XrSummary38.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary38.IgnoreNullValues = True
        XrSummary38.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtFGDolaresProveedor.Summary = XrSummary38
        Me.txtFGDolaresProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_soles")})
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(2216.625!, 38.00003!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary39.FormatString = "{0:n}"
        XrSummary39.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary39.IgnoreNullValues = True
        XrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary39
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalSolesProveedor
        '
        Me.txtTotalSolesProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalSolesProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_soles")})
        Me.txtTotalSolesProveedor.Dpi = 254.0!
        Me.txtTotalSolesProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSolesProveedor.LocationFloat = New DevExpress.Utils.PointFloat(1712.625!, 38.00003!)
        Me.txtTotalSolesProveedor.Name = "txtTotalSolesProveedor"
        Me.txtTotalSolesProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalSolesProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalSolesProveedor.StylePriority.UseBorders = False
        Me.txtTotalSolesProveedor.StylePriority.UseFont = False
        Me.txtTotalSolesProveedor.StylePriority.UsePadding = False
        Me.txtTotalSolesProveedor.StylePriority.UseTextAlignment = False
        XrSummary40.FormatString = "{0:n}"
        XrSummary40.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary40.IgnoreNullValues = True
        XrSummary40.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalSolesProveedor.Summary = XrSummary40
        Me.txtTotalSolesProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtFGSolesProveedor
        '
        Me.txtFGSolesProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFGSolesProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_soles")})
        Me.txtFGSolesProveedor.Dpi = 254.0!
        Me.txtFGSolesProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtFGSolesProveedor.LocationFloat = New DevExpress.Utils.PointFloat(1897.625!, 38.00003!)
        Me.txtFGSolesProveedor.Name = "txtFGSolesProveedor"
        Me.txtFGSolesProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtFGSolesProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtFGSolesProveedor.StylePriority.UseBorders = False
        Me.txtFGSolesProveedor.StylePriority.UseFont = False
        Me.txtFGSolesProveedor.StylePriority.UsePadding = False
        Me.txtFGSolesProveedor.StylePriority.UseTextAlignment = False
        XrSummary41.FormatString = "{0:n}"
        XrSummary41.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary41.IgnoreNullValues = True
        XrSummary41.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtFGSolesProveedor.Summary = XrSummary41
        Me.txtFGSolesProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_dolares")})
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1527.625!, 38.00003!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        XrSummary42.FormatString = "{0:n}"
        XrSummary42.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary42.IgnoreNullValues = True
        XrSummary42.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel9.Summary = XrSummary42
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalDolaresProveedor
        '
        Me.txtTotalDolaresProveedor.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalDolaresProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_dolares")})
        Me.txtTotalDolaresProveedor.Dpi = 254.0!
        Me.txtTotalDolaresProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDolaresProveedor.LocationFloat = New DevExpress.Utils.PointFloat(1023.625!, 38.00003!)
        Me.txtTotalDolaresProveedor.Name = "txtTotalDolaresProveedor"
        Me.txtTotalDolaresProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalDolaresProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalDolaresProveedor.StylePriority.UseBorders = False
        Me.txtTotalDolaresProveedor.StylePriority.UseFont = False
        Me.txtTotalDolaresProveedor.StylePriority.UsePadding = False
        Me.txtTotalDolaresProveedor.StylePriority.UseTextAlignment = False
        XrSummary43.FormatString = "{0:n}"
        XrSummary43.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary43.IgnoreNullValues = True
        XrSummary43.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalDolaresProveedor.Summary = XrSummary43
        Me.txtTotalDolaresProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(746.625!, 39.00001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(266.0!, 40.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary44.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary44.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel3.Summary = XrSummary44
        Me.XrLabel3.Text = "Total Proveedor :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtPorcFGDolaresProveedor
        '
        Me.txtPorcFGDolaresProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcFGDolaresProveedor.CanGrow = False
        Me.txtPorcFGDolaresProveedor.Dpi = 254.0!
        Me.txtPorcFGDolaresProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcFGDolaresProveedor.LocationFloat = New DevExpress.Utils.PointFloat(1393.625!, 38.00003!)
        Me.txtPorcFGDolaresProveedor.Name = "txtPorcFGDolaresProveedor"
        Me.txtPorcFGDolaresProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcFGDolaresProveedor.SizeF = New System.Drawing.SizeF(134.0!, 41.0!)
        Me.txtPorcFGDolaresProveedor.StylePriority.UseBorders = False
        Me.txtPorcFGDolaresProveedor.StylePriority.UseFont = False
        Me.txtPorcFGDolaresProveedor.StylePriority.UsePadding = False
        Me.txtPorcFGDolaresProveedor.StylePriority.UseTextAlignment = False
        XrSummary45.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary45.IgnoreNullValues = True
        XrSummary45.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcFGDolaresProveedor.Summary = XrSummary45
        Me.txtPorcFGDolaresProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtPorcFGSolesProyecto, Me.txtPorcFGDolaresProyecto, Me.XrLine3, Me.txtFGDolaresProyecto, Me.XrLabel37, Me.txtTotalSolesProyecto, Me.txtFGSolesProyecto, Me.XrLabel30, Me.txtTotalDolaresProyecto, Me.XrLabel27})
        Me.GroupFooter2.Dpi = 254.0!
        Me.GroupFooter2.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.None
        Me.GroupFooter2.HeightF = 116.0!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'txtPorcFGSolesProyecto
        '
        Me.txtPorcFGSolesProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcFGSolesProyecto.CanGrow = False
        Me.txtPorcFGSolesProyecto.Dpi = 254.0!
        Me.txtPorcFGSolesProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcFGSolesProyecto.LocationFloat = New DevExpress.Utils.PointFloat(2082.625!, 38.00003!)
        Me.txtPorcFGSolesProyecto.Multiline = True
        Me.txtPorcFGSolesProyecto.Name = "txtPorcFGSolesProyecto"
        Me.txtPorcFGSolesProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcFGSolesProyecto.SizeF = New System.Drawing.SizeF(134.0!, 41.0!)
        Me.txtPorcFGSolesProyecto.StylePriority.UseBorders = False
        Me.txtPorcFGSolesProyecto.StylePriority.UseFont = False
        Me.txtPorcFGSolesProyecto.StylePriority.UsePadding = False
        Me.txtPorcFGSolesProyecto.StylePriority.UseTextAlignment = False
        XrSummary46.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary46.IgnoreNullValues = True
        XrSummary46.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcFGSolesProyecto.Summary = XrSummary46
        Me.txtPorcFGSolesProyecto.Text = vbCrLf
        Me.txtPorcFGSolesProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtPorcFGDolaresProyecto
        '
        Me.txtPorcFGDolaresProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcFGDolaresProyecto.CanGrow = False
        Me.txtPorcFGDolaresProyecto.Dpi = 254.0!
        Me.txtPorcFGDolaresProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcFGDolaresProyecto.LocationFloat = New DevExpress.Utils.PointFloat(1393.625!, 38.00003!)
        Me.txtPorcFGDolaresProyecto.Name = "txtPorcFGDolaresProyecto"
        Me.txtPorcFGDolaresProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcFGDolaresProyecto.SizeF = New System.Drawing.SizeF(134.0!, 41.0!)
        Me.txtPorcFGDolaresProyecto.StylePriority.UseBorders = False
        Me.txtPorcFGDolaresProyecto.StylePriority.UseFont = False
        Me.txtPorcFGDolaresProyecto.StylePriority.UsePadding = False
        Me.txtPorcFGDolaresProyecto.StylePriority.UseTextAlignment = False
        XrSummary47.FormatString = "{0:0.00%}"
        XrSummary47.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary47.IgnoreNullValues = True
        XrSummary47.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcFGDolaresProyecto.Summary = XrSummary47
        Me.txtPorcFGDolaresProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.XrLine3.LineWidth = 3
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(2659.0!, 26.0!)
        '
        'txtFGDolaresProyecto
        '
        Me.txtFGDolaresProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFGDolaresProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_dolares")})
        Me.txtFGDolaresProyecto.Dpi = 254.0!
        Me.txtFGDolaresProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtFGDolaresProyecto.LocationFloat = New DevExpress.Utils.PointFloat(1208.625!, 38.00003!)
        Me.txtFGDolaresProyecto.Name = "txtFGDolaresProyecto"
        Me.txtFGDolaresProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtFGDolaresProyecto.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtFGDolaresProyecto.StylePriority.UseBorders = False
        Me.txtFGDolaresProyecto.StylePriority.UseFont = False
        Me.txtFGDolaresProyecto.StylePriority.UsePadding = False
        Me.txtFGDolaresProyecto.StylePriority.UseTextAlignment = False
        XrSummary48.FormatString = "{0:n}"
        XrSummary48.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary48.IgnoreNullValues = True
        XrSummary48.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtFGDolaresProyecto.Summary = XrSummary48
        Me.txtFGDolaresProyecto.Text = "XrLabel18"
        Me.txtFGDolaresProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel37
        '
        Me.XrLabel37.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_soles")})
        Me.XrLabel37.Dpi = 254.0!
        Me.XrLabel37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(2216.625!, 38.00003!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(188.0!, 41.0!)
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UsePadding = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        XrSummary49.FormatString = "{0:n}"
        XrSummary49.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary49.IgnoreNullValues = True
        XrSummary49.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel37.Summary = XrSummary49
        Me.XrLabel37.Text = "XrLabel23"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalSolesProyecto
        '
        Me.txtTotalSolesProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalSolesProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_soles")})
        Me.txtTotalSolesProyecto.Dpi = 254.0!
        Me.txtTotalSolesProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSolesProyecto.LocationFloat = New DevExpress.Utils.PointFloat(1712.625!, 38.00003!)
        Me.txtTotalSolesProyecto.Name = "txtTotalSolesProyecto"
        Me.txtTotalSolesProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalSolesProyecto.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalSolesProyecto.StylePriority.UseBorders = False
        Me.txtTotalSolesProyecto.StylePriority.UseFont = False
        Me.txtTotalSolesProyecto.StylePriority.UsePadding = False
        Me.txtTotalSolesProyecto.StylePriority.UseTextAlignment = False
        XrSummary50.FormatString = "{0:n}"
        XrSummary50.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary50.IgnoreNullValues = True
        XrSummary50.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalSolesProyecto.Summary = XrSummary50
        Me.txtTotalSolesProyecto.Text = "XrLabel22"
        Me.txtTotalSolesProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtFGSolesProyecto
        '
        Me.txtFGSolesProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFGSolesProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_soles")})
        Me.txtFGSolesProyecto.Dpi = 254.0!
        Me.txtFGSolesProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtFGSolesProyecto.LocationFloat = New DevExpress.Utils.PointFloat(1897.625!, 38.00003!)
        Me.txtFGSolesProyecto.Name = "txtFGSolesProyecto"
        Me.txtFGSolesProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtFGSolesProyecto.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtFGSolesProyecto.StylePriority.UseBorders = False
        Me.txtFGSolesProyecto.StylePriority.UseFont = False
        Me.txtFGSolesProyecto.StylePriority.UsePadding = False
        Me.txtFGSolesProyecto.StylePriority.UseTextAlignment = False
        XrSummary51.FormatString = "{0:n}"
        XrSummary51.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary51.IgnoreNullValues = True
        XrSummary51.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtFGSolesProyecto.Summary = XrSummary51
        Me.txtFGSolesProyecto.Text = "XrLabel21"
        Me.txtFGSolesProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_dolares")})
        Me.XrLabel30.Dpi = 254.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(1527.625!, 38.00003!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UsePadding = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        XrSummary52.FormatString = "{0:n}"
        XrSummary52.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary52.IgnoreNullValues = True
        XrSummary52.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel30.Summary = XrSummary52
        Me.XrLabel30.Text = "XrLabel20"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalDolaresProyecto
        '
        Me.txtTotalDolaresProyecto.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalDolaresProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_dolares")})
        Me.txtTotalDolaresProyecto.Dpi = 254.0!
        Me.txtTotalDolaresProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDolaresProyecto.LocationFloat = New DevExpress.Utils.PointFloat(1023.625!, 38.00003!)
        Me.txtTotalDolaresProyecto.Name = "txtTotalDolaresProyecto"
        Me.txtTotalDolaresProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalDolaresProyecto.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalDolaresProyecto.StylePriority.UseBorders = False
        Me.txtTotalDolaresProyecto.StylePriority.UseFont = False
        Me.txtTotalDolaresProyecto.StylePriority.UsePadding = False
        Me.txtTotalDolaresProyecto.StylePriority.UseTextAlignment = False
        XrSummary53.FormatString = "{0:n}"
        XrSummary53.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary53.IgnoreNullValues = True
        XrSummary53.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalDolaresProyecto.Summary = XrSummary53
        Me.txtTotalDolaresProyecto.Text = "XrLabel17"
        Me.txtTotalDolaresProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(746.625!, 38.00003!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(266.0!, 40.0!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary54.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary54.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel27.Summary = XrSummary54
        Me.XrLabel27.Text = "Total Proyecto :"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtPorcFGSolesGeneral, Me.txtFGDolaresGeneral, Me.XrLabel47, Me.txtTotalSolesGeneral, Me.txtFGSolesGeneral, Me.XrLabel44, Me.txtTotalDolaresGeneral, Me.XrLabel42, Me.txtPorcFGDolaresGeneral})
        Me.GroupFooter4.Dpi = 254.0!
        Me.GroupFooter4.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.None
        Me.GroupFooter4.HeightF = 118.0!
        Me.GroupFooter4.Level = 2
        Me.GroupFooter4.Name = "GroupFooter4"
        Me.GroupFooter4.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'txtPorcFGSolesGeneral
        '
        Me.txtPorcFGSolesGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcFGSolesGeneral.CanGrow = False
        Me.txtPorcFGSolesGeneral.Dpi = 254.0!
        Me.txtPorcFGSolesGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcFGSolesGeneral.LocationFloat = New DevExpress.Utils.PointFloat(2082.625!, 62.06017!)
        Me.txtPorcFGSolesGeneral.Name = "txtPorcFGSolesGeneral"
        Me.txtPorcFGSolesGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcFGSolesGeneral.SizeF = New System.Drawing.SizeF(134.0!, 41.0!)
        Me.txtPorcFGSolesGeneral.StylePriority.UseBorders = False
        Me.txtPorcFGSolesGeneral.StylePriority.UseFont = False
        Me.txtPorcFGSolesGeneral.StylePriority.UsePadding = False
        Me.txtPorcFGSolesGeneral.StylePriority.UseTextAlignment = False
        XrSummary55.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary55.IgnoreNullValues = True
        XrSummary55.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcFGSolesGeneral.Summary = XrSummary55
        Me.txtPorcFGSolesGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtFGDolaresGeneral
        '
        Me.txtFGDolaresGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFGDolaresGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_dolares")})
        Me.txtFGDolaresGeneral.Dpi = 254.0!
        Me.txtFGDolaresGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtFGDolaresGeneral.LocationFloat = New DevExpress.Utils.PointFloat(1208.625!, 62.06017!)
        Me.txtFGDolaresGeneral.Name = "txtFGDolaresGeneral"
        Me.txtFGDolaresGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtFGDolaresGeneral.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtFGDolaresGeneral.StylePriority.UseBorders = False
        Me.txtFGDolaresGeneral.StylePriority.UseFont = False
        Me.txtFGDolaresGeneral.StylePriority.UsePadding = False
        Me.txtFGDolaresGeneral.StylePriority.UseTextAlignment = False
        XrSummary56.FormatString = "{0:n}"
        XrSummary56.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary56.IgnoreNullValues = True
        XrSummary56.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtFGDolaresGeneral.Summary = XrSummary56
        Me.txtFGDolaresGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel47
        '
        Me.XrLabel47.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_soles")})
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(2216.625!, 62.06017!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UsePadding = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        XrSummary57.FormatString = "{0:n}"
        XrSummary57.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary57.IgnoreNullValues = True
        XrSummary57.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel47.Summary = XrSummary57
        Me.XrLabel47.Text = "XrLabel47"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalSolesGeneral
        '
        Me.txtTotalSolesGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalSolesGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_soles")})
        Me.txtTotalSolesGeneral.Dpi = 254.0!
        Me.txtTotalSolesGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSolesGeneral.LocationFloat = New DevExpress.Utils.PointFloat(1712.625!, 62.06017!)
        Me.txtTotalSolesGeneral.Name = "txtTotalSolesGeneral"
        Me.txtTotalSolesGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalSolesGeneral.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalSolesGeneral.StylePriority.UseBorders = False
        Me.txtTotalSolesGeneral.StylePriority.UseFont = False
        Me.txtTotalSolesGeneral.StylePriority.UsePadding = False
        Me.txtTotalSolesGeneral.StylePriority.UseTextAlignment = False
        XrSummary58.FormatString = "{0:n}"
        XrSummary58.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary58.IgnoreNullValues = True
        XrSummary58.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtTotalSolesGeneral.Summary = XrSummary58
        Me.txtTotalSolesGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtFGSolesGeneral
        '
        Me.txtFGSolesGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFGSolesGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.fondo_garantia_soles")})
        Me.txtFGSolesGeneral.Dpi = 254.0!
        Me.txtFGSolesGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtFGSolesGeneral.LocationFloat = New DevExpress.Utils.PointFloat(1897.625!, 62.06017!)
        Me.txtFGSolesGeneral.Name = "txtFGSolesGeneral"
        Me.txtFGSolesGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtFGSolesGeneral.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtFGSolesGeneral.StylePriority.UseBorders = False
        Me.txtFGSolesGeneral.StylePriority.UseFont = False
        Me.txtFGSolesGeneral.StylePriority.UsePadding = False
        Me.txtFGSolesGeneral.StylePriority.UseTextAlignment = False
        XrSummary59.FormatString = "{0:n}"
        XrSummary59.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary59.IgnoreNullValues = True
        XrSummary59.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtFGSolesGeneral.Summary = XrSummary59
        Me.txtFGSolesGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel44
        '
        Me.XrLabel44.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.neto_pagar_dolares")})
        Me.XrLabel44.Dpi = 254.0!
        Me.XrLabel44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(1527.625!, 62.06017!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel44.StylePriority.UseBorders = False
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UsePadding = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        XrSummary60.FormatString = "{0:n}"
        XrSummary60.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary60.IgnoreNullValues = True
        XrSummary60.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel44.Summary = XrSummary60
        Me.XrLabel44.Text = "XrLabel44"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalDolaresGeneral
        '
        Me.txtTotalDolaresGeneral.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalDolaresGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_FONDO_GARANTIA.total_dolares")})
        Me.txtTotalDolaresGeneral.Dpi = 254.0!
        Me.txtTotalDolaresGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDolaresGeneral.LocationFloat = New DevExpress.Utils.PointFloat(1023.625!, 62.06017!)
        Me.txtTotalDolaresGeneral.Name = "txtTotalDolaresGeneral"
        Me.txtTotalDolaresGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalDolaresGeneral.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalDolaresGeneral.StylePriority.UseBorders = False
        Me.txtTotalDolaresGeneral.StylePriority.UseFont = False
        Me.txtTotalDolaresGeneral.StylePriority.UsePadding = False
        Me.txtTotalDolaresGeneral.StylePriority.UseTextAlignment = False
        XrSummary61.FormatString = "{0:n}"
        XrSummary61.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary61.IgnoreNullValues = True
        XrSummary61.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtTotalDolaresGeneral.Summary = XrSummary61
        Me.txtTotalDolaresGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel42
        '
        Me.XrLabel42.Dpi = 254.0!
        Me.XrLabel42.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(746.6248!, 62.06017!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(266.0!, 40.0!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        XrSummary62.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary62.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel42.Summary = XrSummary62
        Me.XrLabel42.Text = "Total General :"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtPorcFGDolaresGeneral
        '
        Me.txtPorcFGDolaresGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcFGDolaresGeneral.CanGrow = False
        Me.txtPorcFGDolaresGeneral.Dpi = 254.0!
        Me.txtPorcFGDolaresGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcFGDolaresGeneral.LocationFloat = New DevExpress.Utils.PointFloat(1393.625!, 62.06017!)
        Me.txtPorcFGDolaresGeneral.Name = "txtPorcFGDolaresGeneral"
        Me.txtPorcFGDolaresGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcFGDolaresGeneral.SizeF = New System.Drawing.SizeF(134.0!, 41.0!)
        Me.txtPorcFGDolaresGeneral.StylePriority.UseBorders = False
        Me.txtPorcFGDolaresGeneral.StylePriority.UseFont = False
        Me.txtPorcFGDolaresGeneral.StylePriority.UsePadding = False
        Me.txtPorcFGDolaresGeneral.StylePriority.UseTextAlignment = False
        XrSummary63.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary63.IgnoreNullValues = True
        XrSummary63.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcFGDolaresGeneral.Summary = XrSummary63
        Me.txtPorcFGDolaresGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'FormattingRule1
        '
        Me.FormattingRule1.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[Default]
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'DT_Cuentas_Por_Pagar1
        '
        Me.DT_Cuentas_Por_Pagar1.DataSetName = "DT_Cuentas_Por_Pagar"
        Me.DT_Cuentas_Por_Pagar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 151.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        Me.TopMarginBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 150.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        Me.BottomMarginBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'Rpt_Documentos_Fondo_Garantia
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1, Me.GroupFooter2, Me.GroupFooter4, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataAdapter = Me.SqlDataAdapter1
        Me.DataMember = "TB_DOCUMENTOS_FONDO_GARANTIA"
        Me.DataSource = Me.DT_Cuentas_Por_Pagar1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(150, 150, 151, 150)
        Me.PageHeight = 2101
        Me.PageWidth = 2969
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.fecha_fin, Me.fecha_inicio})
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 13.22917!
        Me.Version = "10.1"
        CType(XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DT_Cuentas_Por_Pagar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents fecha_fin As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents fecha_inicio As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter4 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
End Class
