Partial Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'ImageIndicatorComponent1
        Me.ImageIndicatorComponent1.StateIndex = New System.Nullable(Of Integer)(0)
        Me.ImageIndicatorComponent1.ZOrder = -1001
        'LabelComponent1
        Me.LabelComponent1.AppearanceText.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent1.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent1.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.LabelComponent1.Name = "circularGauge3_Label1"
        Me.LabelComponent1.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 120.0!)
        Me.LabelComponent1.Size = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.LabelComponent1.Text = "meta 0000"
        Me.LabelComponent1.ZOrder = -1001
        'LabelComponent2
        Me.LabelComponent2.AppearanceText.Font = New System.Drawing.Font("Tahoma", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent2.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent2.Name = "LabelComponent1Copy0"
        Me.LabelComponent2.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(255.0!, 45.0!)
        Me.LabelComponent2.Size = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.LabelComponent2.Text = "VENTAS 108205.36"
        Me.LabelComponent2.ZOrder = -1001
        'LabelComponent4
        Me.LabelComponent4.AppearanceText.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent4.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent4.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Blue")
        Me.LabelComponent4.Name = "CircularGauge1_Label3"
        Me.LabelComponent4.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(270.0!, 90.0!)
        Me.LabelComponent4.Size = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.LabelComponent4.Text = "ALCANCE 120.36 %"
        Me.LabelComponent4.ZOrder = -1001
        'LabelComponent5
        Me.LabelComponent5.AppearanceText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComponent5.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Me.LabelComponent5.Name = "CircularGauge1_Label4"
        Me.LabelComponent5.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(290.0!, 125.0!)
        Me.LabelComponent5.Size = New System.Drawing.SizeF(125.0!, 15.0!)
        Me.LabelComponent5.Text = "Dia actual : 22/11/2023"
        Me.LabelComponent5.ZOrder = -1001
        'LabelComponent6
        Me.LabelComponent6.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent6.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent6.Name = "CircularGauge1_Label5"
        Me.LabelComponent6.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 180.0!)
        Me.LabelComponent6.Size = New System.Drawing.SizeF(200.0!, 15.0!)
        Me.LabelComponent6.Text = "Meta acumulada mes : "
        Me.LabelComponent6.ZOrder = -1001
        'LabelComponent7
        Me.LabelComponent7.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent7.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent7.Name = "CircularGauge1_Label6"
        Me.LabelComponent7.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 200.0!)
        Me.LabelComponent7.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent7.Text = "Alcance acumulado mes : "
        Me.LabelComponent7.ZOrder = -1001
        'ArcScaleRangeBarComponent1
        Me.ArcScaleRangeBarComponent1.ArcScale = Me.ArcScaleComponent1
        Me.ArcScaleRangeBarComponent1.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent1.Name = "circularGauge3_RangeBar2"
        Me.ArcScaleRangeBarComponent1.RoundedCaps = True
        Me.ArcScaleRangeBarComponent1.ShowBackground = True
        Me.ArcScaleRangeBarComponent1.StartOffset = 90.0!
        Me.ArcScaleRangeBarComponent1.ZOrder = -10
        'ArcScaleComponent1
        Me.ArcScaleComponent1.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent1.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent1.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent1.EndAngle = 90.0!
        Me.ArcScaleComponent1.MajorTickCount = 20
        Me.ArcScaleComponent1.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent1.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent1.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style15
        Me.ArcScaleComponent1.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent1.MaxValue = 200.0!
        Me.ArcScaleComponent1.MinorTickCount = 8
        Me.ArcScaleComponent1.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent1.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style34
        Me.ArcScaleComponent1.Name = "scale1"
        Me.ArcScaleComponent1.RescalingBestValues = True
        Me.ArcScaleComponent1.StartAngle = -230.0!
        Me.ArcScaleComponent1.Value = 40.0!
        'ArcScaleRangeBarComponent2
        Me.ArcScaleRangeBarComponent2.AppearanceRangeBar.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.ArcScaleRangeBarComponent2.ArcScale = Me.ArcScaleComponent2
        Me.ArcScaleRangeBarComponent2.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent2.Name = "ArcScaleRangeBarComponent1Copy0"
        Me.ArcScaleRangeBarComponent2.RoundedCaps = True
        Me.ArcScaleRangeBarComponent2.ShowBackground = True
        Me.ArcScaleRangeBarComponent2.StartOffset = 68.0!
        Me.ArcScaleRangeBarComponent2.ZOrder = -10
        'ArcScaleComponent2
        Me.ArcScaleComponent2.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent2.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent2.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent2.EndAngle = -73.0!
        Me.ArcScaleComponent2.MajorTickCount = 0
        Me.ArcScaleComponent2.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent2.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent2.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style67
        Me.ArcScaleComponent2.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent2.MaxValue = 30.0!
        Me.ArcScaleComponent2.MinorTickCount = 0
        Me.ArcScaleComponent2.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent2.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style68
        Me.ArcScaleComponent2.Name = "ArcScaleComponent1Copy0"
        Me.ArcScaleComponent2.RadiusX = 59.0!
        Me.ArcScaleComponent2.RadiusY = 59.0!
        Me.ArcScaleComponent2.StartAngle = -230.0!
        Me.ArcScaleComponent2.Value = 10.0!
        '
        'TabPageMCH
        '
        Me.TabPageMCH.Controls.Add(Me.GaugeControl2)
        Me.TabPageMCH.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMCH.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageMCH.Name = "TabPageMCH"
        Me.TabPageMCH.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageMCH.Size = New System.Drawing.Size(1095, 524)
        Me.TabPageMCH.TabIndex = 1
        Me.TabPageMCH.Text = "MCH"
        Me.TabPageMCH.UseVisualStyleBackColor = True
        '
        'GaugeControl2
        '
        Me.GaugeControl2.AutoLayout = False
        Me.GaugeControl2.ColorScheme.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeControl2.ColorScheme.TargetElements = DevExpress.XtraGauges.Win.TargetElement.RangeBar Or DevExpress.XtraGauges.Win.TargetElement.ImageIndicator Or DevExpress.XtraGauges.Win.TargetElement.Label
        Me.GaugeControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl2.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge2})
        Me.GaugeControl2.Location = New System.Drawing.Point(3, 2)
        Me.GaugeControl2.Name = "GaugeControl2"
        Me.GaugeControl2.Size = New System.Drawing.Size(1089, 520)
        Me.GaugeControl2.TabIndex = 15
        '
        'CircularGauge2
        '
        Me.CircularGauge2.Bounds = New System.Drawing.Rectangle(11, 9, 940, 432)
        Me.CircularGauge2.Images.AddRange(New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent() {Me.ImageIndicatorComponent2})
        Me.CircularGauge2.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent8, Me.LabelComponent9, Me.LabelComponent10, Me.LabelComponent11, Me.LabelComponent12, Me.LabelComponent13})
        Me.CircularGauge2.Name = "CircularGauge2"
        Me.CircularGauge2.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent3, Me.ArcScaleRangeBarComponent4})
        Me.CircularGauge2.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent3, Me.ArcScaleComponent4})
        '
        'ImageIndicatorComponent2
        '
        Me.ImageIndicatorComponent2.Name = "circularGauge1_ImageIndicator1"
        Me.ImageIndicatorComponent2.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(123.0!, 125.0!)
        Me.ImageIndicatorComponent2.StateIndex = New System.Nullable(Of Integer)(0)
        Me.ImageIndicatorComponent2.ZOrder = -1001
        '
        'LabelComponent8
        '
        Me.LabelComponent8.AppearanceText.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent8.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent8.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.LabelComponent8.Name = "circularGauge3_Label1"
        Me.LabelComponent8.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 120.0!)
        Me.LabelComponent8.Size = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.LabelComponent8.Text = "meta 9595"
        Me.LabelComponent8.ZOrder = -1001
        '
        'LabelComponent9
        '
        Me.LabelComponent9.AppearanceText.Font = New System.Drawing.Font("Tahoma", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent9.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent9.Name = "LabelComponent1Copy0"
        Me.LabelComponent9.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(255.0!, 45.0!)
        Me.LabelComponent9.Size = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.LabelComponent9.Text = "VENTAS 108205.36"
        Me.LabelComponent9.ZOrder = -1001
        '
        'LabelComponent10
        '
        Me.LabelComponent10.AppearanceText.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent10.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent10.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Blue")
        Me.LabelComponent10.Name = "CircularGauge1_Label3"
        Me.LabelComponent10.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(270.0!, 90.0!)
        Me.LabelComponent10.Size = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.LabelComponent10.Text = "ALCANCE 120.36 %"
        Me.LabelComponent10.ZOrder = -1001
        '
        'LabelComponent11
        '
        Me.LabelComponent11.AppearanceText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComponent11.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Me.LabelComponent11.Name = "CircularGauge1_Label4"
        Me.LabelComponent11.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(290.0!, 125.0!)
        Me.LabelComponent11.Size = New System.Drawing.SizeF(125.0!, 15.0!)
        Me.LabelComponent11.Text = "Dia actual : 14/10/2020"
        Me.LabelComponent11.ZOrder = -1001
        '
        'LabelComponent12
        '
        Me.LabelComponent12.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent12.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent12.Name = "CircularGauge1_Label5"
        Me.LabelComponent12.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 180.0!)
        Me.LabelComponent12.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent12.Text = "Meta acumulada mes : "
        Me.LabelComponent12.ZOrder = -1001
        '
        'LabelComponent13
        '
        Me.LabelComponent13.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent13.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent13.Name = "CircularGauge1_Label6"
        Me.LabelComponent13.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 200.0!)
        Me.LabelComponent13.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent13.Text = "Alcance acumulado mes : "
        Me.LabelComponent13.ZOrder = -1001
        '
        'ArcScaleRangeBarComponent3
        '
        Me.ArcScaleRangeBarComponent3.ArcScale = Me.ArcScaleComponent3
        Me.ArcScaleRangeBarComponent3.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent3.Name = "circularGauge3_RangeBar2"
        Me.ArcScaleRangeBarComponent3.RoundedCaps = True
        Me.ArcScaleRangeBarComponent3.ShowBackground = True
        Me.ArcScaleRangeBarComponent3.StartOffset = 90.0!
        Me.ArcScaleRangeBarComponent3.ZOrder = -10
        '
        'ArcScaleComponent3
        '
        Me.ArcScaleComponent3.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent3.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent3.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent3.EndAngle = 90.0!
        Me.ArcScaleComponent3.MajorTickCount = 20
        Me.ArcScaleComponent3.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent3.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent3.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style15
        Me.ArcScaleComponent3.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent3.MaxValue = 200.0!
        Me.ArcScaleComponent3.MinorTickCount = 8
        Me.ArcScaleComponent3.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent3.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style34
        Me.ArcScaleComponent3.Name = "scale1"
        Me.ArcScaleComponent3.RescalingBestValues = True
        Me.ArcScaleComponent3.StartAngle = -230.0!
        Me.ArcScaleComponent3.Value = 40.0!
        '
        'ArcScaleRangeBarComponent4
        '
        Me.ArcScaleRangeBarComponent4.AppearanceRangeBar.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.ArcScaleRangeBarComponent4.ArcScale = Me.ArcScaleComponent4
        Me.ArcScaleRangeBarComponent4.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent4.Name = "ArcScaleRangeBarComponent1Copy0"
        Me.ArcScaleRangeBarComponent4.RoundedCaps = True
        Me.ArcScaleRangeBarComponent4.ShowBackground = True
        Me.ArcScaleRangeBarComponent4.StartOffset = 68.0!
        Me.ArcScaleRangeBarComponent4.ZOrder = -10
        '
        'ArcScaleComponent4
        '
        Me.ArcScaleComponent4.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent4.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent4.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent4.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent4.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent4.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent4.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent4.EndAngle = -73.0!
        Me.ArcScaleComponent4.MajorTickCount = 0
        Me.ArcScaleComponent4.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent4.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent4.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style67
        Me.ArcScaleComponent4.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent4.MaxValue = 30.0!
        Me.ArcScaleComponent4.MinorTickCount = 0
        Me.ArcScaleComponent4.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent4.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style68
        Me.ArcScaleComponent4.Name = "ArcScaleComponent1Copy0"
        Me.ArcScaleComponent4.RadiusX = 59.0!
        Me.ArcScaleComponent4.RadiusY = 59.0!
        Me.ArcScaleComponent4.StartAngle = -230.0!
        Me.ArcScaleComponent4.Value = 10.0!
        '
        'TabPageFINA
        '
        Me.TabPageFINA.Controls.Add(Me.GaugeControl3)
        Me.TabPageFINA.Location = New System.Drawing.Point(4, 22)
        Me.TabPageFINA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageFINA.Name = "TabPageFINA"
        Me.TabPageFINA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageFINA.Size = New System.Drawing.Size(1095, 524)
        Me.TabPageFINA.TabIndex = 2
        Me.TabPageFINA.Text = "FINA"
        Me.TabPageFINA.UseVisualStyleBackColor = True
        '
        'GaugeControl3
        '
        Me.GaugeControl3.AutoLayout = False
        Me.GaugeControl3.ColorScheme.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeControl3.ColorScheme.TargetElements = DevExpress.XtraGauges.Win.TargetElement.RangeBar Or DevExpress.XtraGauges.Win.TargetElement.ImageIndicator Or DevExpress.XtraGauges.Win.TargetElement.Label
        Me.GaugeControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl3.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge3})
        Me.GaugeControl3.Location = New System.Drawing.Point(3, 2)
        Me.GaugeControl3.Name = "GaugeControl3"
        Me.GaugeControl3.Size = New System.Drawing.Size(1089, 520)
        Me.GaugeControl3.TabIndex = 16
        '
        'CircularGauge3
        '
        Me.CircularGauge3.Bounds = New System.Drawing.Rectangle(11, 9, 940, 432)
        Me.CircularGauge3.Images.AddRange(New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent() {Me.ImageIndicatorComponent3})
        Me.CircularGauge3.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent14, Me.LabelComponent15, Me.LabelComponent16, Me.LabelComponent17, Me.LabelComponent18, Me.LabelComponent19})
        Me.CircularGauge3.Name = "CircularGauge3"
        Me.CircularGauge3.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent5, Me.ArcScaleRangeBarComponent6})
        Me.CircularGauge3.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent5, Me.ArcScaleComponent6})
        '
        'ImageIndicatorComponent3
        '
        Me.ImageIndicatorComponent3.Name = "circularGauge1_ImageIndicator1"
        Me.ImageIndicatorComponent3.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(123.0!, 125.0!)
        Me.ImageIndicatorComponent3.StateIndex = New System.Nullable(Of Integer)(0)
        Me.ImageIndicatorComponent3.ZOrder = -1001
        '
        'LabelComponent14
        '
        Me.LabelComponent14.AppearanceText.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent14.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent14.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.LabelComponent14.Name = "circularGauge3_Label1"
        Me.LabelComponent14.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 120.0!)
        Me.LabelComponent14.Size = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.LabelComponent14.Text = "meta 9595"
        Me.LabelComponent14.ZOrder = -1001
        '
        'LabelComponent15
        '
        Me.LabelComponent15.AppearanceText.Font = New System.Drawing.Font("Tahoma", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent15.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent15.Name = "LabelComponent1Copy0"
        Me.LabelComponent15.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(255.0!, 45.0!)
        Me.LabelComponent15.Size = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.LabelComponent15.Text = "VENTAS 108205.36"
        Me.LabelComponent15.ZOrder = -1001
        '
        'LabelComponent16
        '
        Me.LabelComponent16.AppearanceText.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent16.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent16.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Blue")
        Me.LabelComponent16.Name = "CircularGauge1_Label3"
        Me.LabelComponent16.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(270.0!, 90.0!)
        Me.LabelComponent16.Size = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.LabelComponent16.Text = "ALCANCE 120.36 %"
        Me.LabelComponent16.ZOrder = -1001
        '
        'LabelComponent17
        '
        Me.LabelComponent17.AppearanceText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComponent17.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Me.LabelComponent17.Name = "CircularGauge1_Label4"
        Me.LabelComponent17.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(290.0!, 125.0!)
        Me.LabelComponent17.Size = New System.Drawing.SizeF(125.0!, 15.0!)
        Me.LabelComponent17.Text = "Dia actual : 14/10/2020"
        Me.LabelComponent17.ZOrder = -1001
        '
        'LabelComponent18
        '
        Me.LabelComponent18.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent18.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent18.Name = "CircularGauge1_Label5"
        Me.LabelComponent18.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 180.0!)
        Me.LabelComponent18.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent18.Text = "Meta acumulada mes : "
        Me.LabelComponent18.ZOrder = -1001
        '
        'LabelComponent19
        '
        Me.LabelComponent19.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent19.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent19.Name = "CircularGauge1_Label6"
        Me.LabelComponent19.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 200.0!)
        Me.LabelComponent19.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent19.Text = "Alcance acumulado mes : "
        Me.LabelComponent19.ZOrder = -1001
        '
        'ArcScaleRangeBarComponent5
        '
        Me.ArcScaleRangeBarComponent5.ArcScale = Me.ArcScaleComponent5
        Me.ArcScaleRangeBarComponent5.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent5.Name = "circularGauge3_RangeBar2"
        Me.ArcScaleRangeBarComponent5.RoundedCaps = True
        Me.ArcScaleRangeBarComponent5.ShowBackground = True
        Me.ArcScaleRangeBarComponent5.StartOffset = 90.0!
        Me.ArcScaleRangeBarComponent5.ZOrder = -10
        '
        'ArcScaleComponent5
        '
        Me.ArcScaleComponent5.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent5.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent5.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent5.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent5.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent5.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent5.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent5.EndAngle = 90.0!
        Me.ArcScaleComponent5.MajorTickCount = 20
        Me.ArcScaleComponent5.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent5.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent5.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style15
        Me.ArcScaleComponent5.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent5.MaxValue = 200.0!
        Me.ArcScaleComponent5.MinorTickCount = 8
        Me.ArcScaleComponent5.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent5.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style34
        Me.ArcScaleComponent5.Name = "scale1"
        Me.ArcScaleComponent5.RescalingBestValues = True
        Me.ArcScaleComponent5.StartAngle = -230.0!
        Me.ArcScaleComponent5.Value = 40.0!
        '
        'ArcScaleRangeBarComponent6
        '
        Me.ArcScaleRangeBarComponent6.AppearanceRangeBar.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.ArcScaleRangeBarComponent6.ArcScale = Me.ArcScaleComponent6
        Me.ArcScaleRangeBarComponent6.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent6.Name = "ArcScaleRangeBarComponent1Copy0"
        Me.ArcScaleRangeBarComponent6.RoundedCaps = True
        Me.ArcScaleRangeBarComponent6.ShowBackground = True
        Me.ArcScaleRangeBarComponent6.StartOffset = 68.0!
        Me.ArcScaleRangeBarComponent6.ZOrder = -10
        '
        'ArcScaleComponent6
        '
        Me.ArcScaleComponent6.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent6.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent6.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent6.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent6.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent6.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent6.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent6.EndAngle = -73.0!
        Me.ArcScaleComponent6.MajorTickCount = 0
        Me.ArcScaleComponent6.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent6.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent6.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style67
        Me.ArcScaleComponent6.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent6.MaxValue = 30.0!
        Me.ArcScaleComponent6.MinorTickCount = 0
        Me.ArcScaleComponent6.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent6.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style68
        Me.ArcScaleComponent6.Name = "ArcScaleComponent1Copy0"
        Me.ArcScaleComponent6.RadiusX = 59.0!
        Me.ArcScaleComponent6.RadiusY = 59.0!
        Me.ArcScaleComponent6.StartAngle = -230.0!
        Me.ArcScaleComponent6.Value = 10.0!
        '
        'TabPageEXIT
        '
        Me.TabPageEXIT.Controls.Add(Me.GaugeControl4)
        Me.TabPageEXIT.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEXIT.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageEXIT.Name = "TabPageEXIT"
        Me.TabPageEXIT.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageEXIT.Size = New System.Drawing.Size(1095, 524)
        Me.TabPageEXIT.TabIndex = 3
        Me.TabPageEXIT.Text = "EXIT"
        Me.TabPageEXIT.UseVisualStyleBackColor = True
        '
        'GaugeControl4
        '
        Me.GaugeControl4.AutoLayout = False
        Me.GaugeControl4.ColorScheme.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeControl4.ColorScheme.TargetElements = DevExpress.XtraGauges.Win.TargetElement.RangeBar Or DevExpress.XtraGauges.Win.TargetElement.ImageIndicator Or DevExpress.XtraGauges.Win.TargetElement.Label
        Me.GaugeControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl4.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge4})
        Me.GaugeControl4.Location = New System.Drawing.Point(3, 2)
        Me.GaugeControl4.Name = "GaugeControl4"
        Me.GaugeControl4.Size = New System.Drawing.Size(1089, 520)
        Me.GaugeControl4.TabIndex = 16
        '
        'CircularGauge4
        '
        Me.CircularGauge4.Bounds = New System.Drawing.Rectangle(11, 9, 940, 432)
        Me.CircularGauge4.Images.AddRange(New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent() {Me.ImageIndicatorComponent4})
        Me.CircularGauge4.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent20, Me.LabelComponent21, Me.LabelComponent22, Me.LabelComponent23, Me.LabelComponent24, Me.LabelComponent25})
        Me.CircularGauge4.Name = "CircularGauge4"
        Me.CircularGauge4.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent7, Me.ArcScaleRangeBarComponent8})
        Me.CircularGauge4.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent7, Me.ArcScaleComponent8})
        '
        'ImageIndicatorComponent4
        '
        Me.ImageIndicatorComponent4.Name = "circularGauge1_ImageIndicator1"
        Me.ImageIndicatorComponent4.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(123.0!, 125.0!)
        Me.ImageIndicatorComponent4.StateIndex = New System.Nullable(Of Integer)(0)
        Me.ImageIndicatorComponent4.ZOrder = -1001
        '
        'LabelComponent20
        '
        Me.LabelComponent20.AppearanceText.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent20.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent20.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.LabelComponent20.Name = "circularGauge3_Label1"
        Me.LabelComponent20.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 120.0!)
        Me.LabelComponent20.Size = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.LabelComponent20.Text = "meta 9595"
        Me.LabelComponent20.ZOrder = -1001
        '
        'LabelComponent21
        '
        Me.LabelComponent21.AppearanceText.Font = New System.Drawing.Font("Tahoma", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent21.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent21.Name = "LabelComponent1Copy0"
        Me.LabelComponent21.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(255.0!, 45.0!)
        Me.LabelComponent21.Size = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.LabelComponent21.Text = "VENTAS 108205.36"
        Me.LabelComponent21.ZOrder = -1001
        '
        'LabelComponent22
        '
        Me.LabelComponent22.AppearanceText.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent22.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent22.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Blue")
        Me.LabelComponent22.Name = "CircularGauge1_Label3"
        Me.LabelComponent22.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(270.0!, 90.0!)
        Me.LabelComponent22.Size = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.LabelComponent22.Text = "ALCANCE 120.36 %"
        Me.LabelComponent22.ZOrder = -1001
        '
        'LabelComponent23
        '
        Me.LabelComponent23.AppearanceText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComponent23.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Me.LabelComponent23.Name = "CircularGauge1_Label4"
        Me.LabelComponent23.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(290.0!, 125.0!)
        Me.LabelComponent23.Size = New System.Drawing.SizeF(125.0!, 15.0!)
        Me.LabelComponent23.Text = "Dia actual : 14/10/2020"
        Me.LabelComponent23.ZOrder = -1001
        '
        'LabelComponent24
        '
        Me.LabelComponent24.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent24.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent24.Name = "CircularGauge1_Label5"
        Me.LabelComponent24.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 180.0!)
        Me.LabelComponent24.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent24.Text = "Meta acumulada mes : "
        Me.LabelComponent24.ZOrder = -1001
        '
        'LabelComponent25
        '
        Me.LabelComponent25.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent25.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent25.Name = "CircularGauge1_Label6"
        Me.LabelComponent25.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 200.0!)
        Me.LabelComponent25.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent25.Text = "Alcance acumulado mes : "
        Me.LabelComponent25.ZOrder = -1001
        '
        'ArcScaleRangeBarComponent7
        '
        Me.ArcScaleRangeBarComponent7.ArcScale = Me.ArcScaleComponent7
        Me.ArcScaleRangeBarComponent7.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent7.Name = "circularGauge3_RangeBar2"
        Me.ArcScaleRangeBarComponent7.RoundedCaps = True
        Me.ArcScaleRangeBarComponent7.ShowBackground = True
        Me.ArcScaleRangeBarComponent7.StartOffset = 90.0!
        Me.ArcScaleRangeBarComponent7.ZOrder = -10
        '
        'ArcScaleComponent7
        '
        Me.ArcScaleComponent7.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent7.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent7.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent7.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent7.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent7.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent7.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent7.EndAngle = 90.0!
        Me.ArcScaleComponent7.MajorTickCount = 20
        Me.ArcScaleComponent7.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent7.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent7.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style15
        Me.ArcScaleComponent7.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent7.MaxValue = 200.0!
        Me.ArcScaleComponent7.MinorTickCount = 8
        Me.ArcScaleComponent7.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent7.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style34
        Me.ArcScaleComponent7.Name = "scale1"
        Me.ArcScaleComponent7.RescalingBestValues = True
        Me.ArcScaleComponent7.StartAngle = -230.0!
        Me.ArcScaleComponent7.Value = 40.0!
        '
        'ArcScaleRangeBarComponent8
        '
        Me.ArcScaleRangeBarComponent8.AppearanceRangeBar.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.ArcScaleRangeBarComponent8.ArcScale = Me.ArcScaleComponent8
        Me.ArcScaleRangeBarComponent8.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent8.Name = "ArcScaleRangeBarComponent1Copy0"
        Me.ArcScaleRangeBarComponent8.RoundedCaps = True
        Me.ArcScaleRangeBarComponent8.ShowBackground = True
        Me.ArcScaleRangeBarComponent8.StartOffset = 68.0!
        Me.ArcScaleRangeBarComponent8.ZOrder = -10
        '
        'ArcScaleComponent8
        '
        Me.ArcScaleComponent8.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent8.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent8.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent8.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent8.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent8.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent8.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent8.EndAngle = -73.0!
        Me.ArcScaleComponent8.MajorTickCount = 0
        Me.ArcScaleComponent8.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent8.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent8.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style67
        Me.ArcScaleComponent8.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent8.MaxValue = 30.0!
        Me.ArcScaleComponent8.MinorTickCount = 0
        Me.ArcScaleComponent8.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent8.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style68
        Me.ArcScaleComponent8.Name = "ArcScaleComponent1Copy0"
        Me.ArcScaleComponent8.RadiusX = 59.0!
        Me.ArcScaleComponent8.RadiusY = 59.0!
        Me.ArcScaleComponent8.StartAngle = -230.0!
        Me.ArcScaleComponent8.Value = 10.0!
        '
        'TabPageMILK
        '
        Me.TabPageMILK.Controls.Add(Me.GaugeControl5)
        Me.TabPageMILK.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMILK.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageMILK.Name = "TabPageMILK"
        Me.TabPageMILK.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageMILK.Size = New System.Drawing.Size(1095, 524)
        Me.TabPageMILK.TabIndex = 4
        Me.TabPageMILK.Text = "MILK"
        Me.TabPageMILK.UseVisualStyleBackColor = True
        '
        'GaugeControl5
        '
        Me.GaugeControl5.AutoLayout = False
        Me.GaugeControl5.ColorScheme.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeControl5.ColorScheme.TargetElements = DevExpress.XtraGauges.Win.TargetElement.RangeBar Or DevExpress.XtraGauges.Win.TargetElement.ImageIndicator Or DevExpress.XtraGauges.Win.TargetElement.Label
        Me.GaugeControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl5.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge5})
        Me.GaugeControl5.Location = New System.Drawing.Point(3, 2)
        Me.GaugeControl5.Name = "GaugeControl5"
        Me.GaugeControl5.Size = New System.Drawing.Size(1089, 520)
        Me.GaugeControl5.TabIndex = 16
        '
        'CircularGauge5
        '
        Me.CircularGauge5.Bounds = New System.Drawing.Rectangle(11, 9, 940, 432)
        Me.CircularGauge5.Images.AddRange(New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent() {Me.ImageIndicatorComponent5})
        Me.CircularGauge5.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent26, Me.LabelComponent27, Me.LabelComponent28, Me.LabelComponent29, Me.LabelComponent30, Me.LabelComponent31})
        Me.CircularGauge5.Name = "CircularGauge5"
        Me.CircularGauge5.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent9, Me.ArcScaleRangeBarComponent10})
        Me.CircularGauge5.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent9, Me.ArcScaleComponent10})
        '
        'ImageIndicatorComponent5
        '
        Me.ImageIndicatorComponent5.Name = "circularGauge1_ImageIndicator1"
        Me.ImageIndicatorComponent5.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(123.0!, 125.0!)
        Me.ImageIndicatorComponent5.StateIndex = New System.Nullable(Of Integer)(0)
        Me.ImageIndicatorComponent5.ZOrder = -1001
        '
        'LabelComponent26
        '
        Me.LabelComponent26.AppearanceText.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent26.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent26.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.LabelComponent26.Name = "circularGauge3_Label1"
        Me.LabelComponent26.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 120.0!)
        Me.LabelComponent26.Size = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.LabelComponent26.Text = "meta 9595"
        Me.LabelComponent26.ZOrder = -1001
        '
        'LabelComponent27
        '
        Me.LabelComponent27.AppearanceText.Font = New System.Drawing.Font("Tahoma", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent27.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent27.Name = "LabelComponent1Copy0"
        Me.LabelComponent27.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(255.0!, 45.0!)
        Me.LabelComponent27.Size = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.LabelComponent27.Text = "VENTAS 108205.36"
        Me.LabelComponent27.ZOrder = -1001
        '
        'LabelComponent28
        '
        Me.LabelComponent28.AppearanceText.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent28.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent28.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Blue")
        Me.LabelComponent28.Name = "CircularGauge1_Label3"
        Me.LabelComponent28.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(270.0!, 90.0!)
        Me.LabelComponent28.Size = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.LabelComponent28.Text = "ALCANCE 120.36 %"
        Me.LabelComponent28.ZOrder = -1001
        '
        'LabelComponent29
        '
        Me.LabelComponent29.AppearanceText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComponent29.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Me.LabelComponent29.Name = "CircularGauge1_Label4"
        Me.LabelComponent29.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(290.0!, 125.0!)
        Me.LabelComponent29.Size = New System.Drawing.SizeF(125.0!, 15.0!)
        Me.LabelComponent29.Text = "Dia actual : 14/10/2020"
        Me.LabelComponent29.ZOrder = -1001
        '
        'LabelComponent30
        '
        Me.LabelComponent30.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent30.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent30.Name = "CircularGauge1_Label5"
        Me.LabelComponent30.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 180.0!)
        Me.LabelComponent30.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent30.Text = "Meta acumulada mes : "
        Me.LabelComponent30.ZOrder = -1001
        '
        'LabelComponent31
        '
        Me.LabelComponent31.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent31.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent31.Name = "CircularGauge1_Label6"
        Me.LabelComponent31.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 200.0!)
        Me.LabelComponent31.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent31.Text = "Alcance acumulado mes : "
        Me.LabelComponent31.ZOrder = -1001
        '
        'ArcScaleRangeBarComponent9
        '
        Me.ArcScaleRangeBarComponent9.ArcScale = Me.ArcScaleComponent9
        Me.ArcScaleRangeBarComponent9.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent9.Name = "circularGauge3_RangeBar2"
        Me.ArcScaleRangeBarComponent9.RoundedCaps = True
        Me.ArcScaleRangeBarComponent9.ShowBackground = True
        Me.ArcScaleRangeBarComponent9.StartOffset = 90.0!
        Me.ArcScaleRangeBarComponent9.ZOrder = -10
        '
        'ArcScaleComponent9
        '
        Me.ArcScaleComponent9.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent9.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent9.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent9.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent9.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent9.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent9.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent9.EndAngle = 90.0!
        Me.ArcScaleComponent9.MajorTickCount = 20
        Me.ArcScaleComponent9.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent9.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent9.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style15
        Me.ArcScaleComponent9.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent9.MaxValue = 200.0!
        Me.ArcScaleComponent9.MinorTickCount = 8
        Me.ArcScaleComponent9.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent9.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style34
        Me.ArcScaleComponent9.Name = "scale1"
        Me.ArcScaleComponent9.RescalingBestValues = True
        Me.ArcScaleComponent9.StartAngle = -230.0!
        Me.ArcScaleComponent9.Value = 40.0!
        '
        'ArcScaleRangeBarComponent10
        '
        Me.ArcScaleRangeBarComponent10.AppearanceRangeBar.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.ArcScaleRangeBarComponent10.ArcScale = Me.ArcScaleComponent10
        Me.ArcScaleRangeBarComponent10.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent10.Name = "ArcScaleRangeBarComponent1Copy0"
        Me.ArcScaleRangeBarComponent10.RoundedCaps = True
        Me.ArcScaleRangeBarComponent10.ShowBackground = True
        Me.ArcScaleRangeBarComponent10.StartOffset = 68.0!
        Me.ArcScaleRangeBarComponent10.ZOrder = -10
        '
        'ArcScaleComponent10
        '
        Me.ArcScaleComponent10.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent10.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent10.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent10.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent10.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent10.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent10.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent10.EndAngle = -73.0!
        Me.ArcScaleComponent10.MajorTickCount = 0
        Me.ArcScaleComponent10.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent10.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent10.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style67
        Me.ArcScaleComponent10.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent10.MaxValue = 30.0!
        Me.ArcScaleComponent10.MinorTickCount = 0
        Me.ArcScaleComponent10.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent10.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style68
        Me.ArcScaleComponent10.Name = "ArcScaleComponent1Copy0"
        Me.ArcScaleComponent10.RadiusX = 59.0!
        Me.ArcScaleComponent10.RadiusY = 59.0!
        Me.ArcScaleComponent10.StartAngle = -230.0!
        Me.ArcScaleComponent10.Value = 10.0!
        '
        'TabPageBLUES
        '
        Me.TabPageBLUES.Controls.Add(Me.GaugeControl6)
        Me.TabPageBLUES.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBLUES.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageBLUES.Name = "TabPageBLUES"
        Me.TabPageBLUES.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageBLUES.Size = New System.Drawing.Size(1095, 524)
        Me.TabPageBLUES.TabIndex = 5
        Me.TabPageBLUES.Text = "BLUES"
        Me.TabPageBLUES.UseVisualStyleBackColor = True
        '
        'GaugeControl6
        '
        Me.GaugeControl6.AutoLayout = False
        Me.GaugeControl6.ColorScheme.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeControl6.ColorScheme.TargetElements = DevExpress.XtraGauges.Win.TargetElement.RangeBar Or DevExpress.XtraGauges.Win.TargetElement.ImageIndicator Or DevExpress.XtraGauges.Win.TargetElement.Label
        Me.GaugeControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl6.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge6})
        Me.GaugeControl6.Location = New System.Drawing.Point(3, 2)
        Me.GaugeControl6.Name = "GaugeControl6"
        Me.GaugeControl6.Size = New System.Drawing.Size(1089, 520)
        Me.GaugeControl6.TabIndex = 16
        '
        'CircularGauge6
        '
        Me.CircularGauge6.Bounds = New System.Drawing.Rectangle(11, 9, 940, 432)
        Me.CircularGauge6.Images.AddRange(New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent() {Me.ImageIndicatorComponent6})
        Me.CircularGauge6.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent32, Me.LabelComponent33, Me.LabelComponent34, Me.LabelComponent35, Me.LabelComponent36, Me.LabelComponent37})
        Me.CircularGauge6.Name = "CircularGauge6"
        Me.CircularGauge6.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent11, Me.ArcScaleRangeBarComponent12})
        Me.CircularGauge6.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent11, Me.ArcScaleComponent12})
        '
        'ImageIndicatorComponent6
        '
        Me.ImageIndicatorComponent6.Name = "circularGauge1_ImageIndicator1"
        Me.ImageIndicatorComponent6.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(123.0!, 125.0!)
        Me.ImageIndicatorComponent6.StateIndex = New System.Nullable(Of Integer)(0)
        Me.ImageIndicatorComponent6.ZOrder = -1001
        '
        'LabelComponent32
        '
        Me.LabelComponent32.AppearanceText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent32.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent32.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.LabelComponent32.Name = "circularGauge3_Label1"
        Me.LabelComponent32.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 120.0!)
        Me.LabelComponent32.Size = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.LabelComponent32.Text = "meta 9595"
        Me.LabelComponent32.ZOrder = -1001
        '
        'LabelComponent33
        '
        Me.LabelComponent33.AppearanceText.Font = New System.Drawing.Font("Tahoma", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent33.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent33.Name = "LabelComponent1Copy0"
        Me.LabelComponent33.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(255.0!, 45.0!)
        Me.LabelComponent33.Size = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.LabelComponent33.Text = "VENTAS 108205.36"
        Me.LabelComponent33.ZOrder = -1001
        '
        'LabelComponent34
        '
        Me.LabelComponent34.AppearanceText.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent34.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent34.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Blue")
        Me.LabelComponent34.Name = "CircularGauge1_Label3"
        Me.LabelComponent34.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(270.0!, 90.0!)
        Me.LabelComponent34.Size = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.LabelComponent34.Text = "ALCANCE 120.36 %"
        Me.LabelComponent34.ZOrder = -1001
        '
        'LabelComponent35
        '
        Me.LabelComponent35.AppearanceText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComponent35.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Me.LabelComponent35.Name = "CircularGauge1_Label4"
        Me.LabelComponent35.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(290.0!, 125.0!)
        Me.LabelComponent35.Size = New System.Drawing.SizeF(125.0!, 15.0!)
        Me.LabelComponent35.Text = "Dia actual : 14/10/2020"
        Me.LabelComponent35.ZOrder = -1001
        '
        'LabelComponent36
        '
        Me.LabelComponent36.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent36.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent36.Name = "CircularGauge1_Label5"
        Me.LabelComponent36.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 180.0!)
        Me.LabelComponent36.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent36.Text = "Meta acumulada mes : "
        Me.LabelComponent36.ZOrder = -1001
        '
        'LabelComponent37
        '
        Me.LabelComponent37.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent37.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent37.Name = "CircularGauge1_Label6"
        Me.LabelComponent37.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 200.0!)
        Me.LabelComponent37.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent37.Text = "Alcance acumulado mes : "
        Me.LabelComponent37.ZOrder = -1001
        '
        'ArcScaleRangeBarComponent11
        '
        Me.ArcScaleRangeBarComponent11.ArcScale = Me.ArcScaleComponent11
        Me.ArcScaleRangeBarComponent11.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent11.Name = "circularGauge3_RangeBar2"
        Me.ArcScaleRangeBarComponent11.RoundedCaps = True
        Me.ArcScaleRangeBarComponent11.ShowBackground = True
        Me.ArcScaleRangeBarComponent11.StartOffset = 90.0!
        Me.ArcScaleRangeBarComponent11.ZOrder = -10
        '
        'ArcScaleComponent11
        '
        Me.ArcScaleComponent11.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent11.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent11.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent11.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent11.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent11.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent11.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent11.EndAngle = 90.0!
        Me.ArcScaleComponent11.MajorTickCount = 20
        Me.ArcScaleComponent11.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent11.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent11.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style15
        Me.ArcScaleComponent11.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent11.MaxValue = 200.0!
        Me.ArcScaleComponent11.MinorTickCount = 8
        Me.ArcScaleComponent11.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent11.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style34
        Me.ArcScaleComponent11.Name = "scale1"
        Me.ArcScaleComponent11.RescalingBestValues = True
        Me.ArcScaleComponent11.StartAngle = -230.0!
        Me.ArcScaleComponent11.Value = 40.0!
        '
        'ArcScaleRangeBarComponent12
        '
        Me.ArcScaleRangeBarComponent12.AppearanceRangeBar.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.ArcScaleRangeBarComponent12.ArcScale = Me.ArcScaleComponent12
        Me.ArcScaleRangeBarComponent12.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent12.Name = "ArcScaleRangeBarComponent1Copy0"
        Me.ArcScaleRangeBarComponent12.RoundedCaps = True
        Me.ArcScaleRangeBarComponent12.ShowBackground = True
        Me.ArcScaleRangeBarComponent12.StartOffset = 68.0!
        Me.ArcScaleRangeBarComponent12.ZOrder = -10
        '
        'ArcScaleComponent12
        '
        Me.ArcScaleComponent12.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent12.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent12.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent12.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent12.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent12.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent12.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent12.EndAngle = -73.0!
        Me.ArcScaleComponent12.MajorTickCount = 0
        Me.ArcScaleComponent12.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent12.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent12.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style67
        Me.ArcScaleComponent12.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.LeftToRight
        Me.ArcScaleComponent12.MaxValue = 30.0!
        Me.ArcScaleComponent12.MinorTickCount = 0
        Me.ArcScaleComponent12.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent12.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style68
        Me.ArcScaleComponent12.Name = "ArcScaleComponent1Copy0"
        Me.ArcScaleComponent12.RadiusX = 59.0!
        Me.ArcScaleComponent12.RadiusY = 59.0!
        Me.ArcScaleComponent12.StartAngle = -230.0!
        Me.ArcScaleComponent12.Value = 10.0!
        '
        'TabPageKORDA
        '
        Me.TabPageKORDA.Controls.Add(Me.GaugeControl7)
        Me.TabPageKORDA.Location = New System.Drawing.Point(4, 22)
        Me.TabPageKORDA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageKORDA.Name = "TabPageKORDA"
        Me.TabPageKORDA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageKORDA.Size = New System.Drawing.Size(1095, 524)
        Me.TabPageKORDA.TabIndex = 6
        Me.TabPageKORDA.Text = "KORDA"
        Me.TabPageKORDA.UseVisualStyleBackColor = True
        '
        'GaugeControl7
        '
        Me.GaugeControl7.AutoLayout = False
        Me.GaugeControl7.ColorScheme.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeControl7.ColorScheme.TargetElements = DevExpress.XtraGauges.Win.TargetElement.RangeBar Or DevExpress.XtraGauges.Win.TargetElement.ImageIndicator Or DevExpress.XtraGauges.Win.TargetElement.Label
        Me.GaugeControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl7.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge7})
        Me.GaugeControl7.Location = New System.Drawing.Point(3, 2)
        Me.GaugeControl7.Name = "GaugeControl7"
        Me.GaugeControl7.Size = New System.Drawing.Size(1089, 520)
        Me.GaugeControl7.TabIndex = 16
        '
        'CircularGauge7
        '
        Me.CircularGauge7.Bounds = New System.Drawing.Rectangle(11, 9, 940, 432)
        Me.CircularGauge7.Images.AddRange(New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent() {Me.ImageIndicatorComponent7})
        Me.CircularGauge7.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent38, Me.LabelComponent39, Me.LabelComponent40, Me.LabelComponent41, Me.LabelComponent42, Me.LabelComponent43})
        Me.CircularGauge7.Name = "CircularGauge7"
        Me.CircularGauge7.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent13, Me.ArcScaleRangeBarComponent14})
        Me.CircularGauge7.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent13, Me.ArcScaleComponent14})
        '
        'ImageIndicatorComponent7
        '
        Me.ImageIndicatorComponent7.Name = "circularGauge1_ImageIndicator1"
        Me.ImageIndicatorComponent7.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(123.0!, 125.0!)
        Me.ImageIndicatorComponent7.StateIndex = New System.Nullable(Of Integer)(0)
    End Sub
End Class
