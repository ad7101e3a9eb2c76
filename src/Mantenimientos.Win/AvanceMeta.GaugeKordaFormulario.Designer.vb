Partial Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'ImageIndicatorComponent7
        '
        Me.ImageIndicatorComponent7.ZOrder = -1001
        '
        'LabelComponent38
        '
        Me.LabelComponent38.AppearanceText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent38.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent38.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.LabelComponent38.Name = "circularGauge3_Label1"
        Me.LabelComponent38.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 120.0!)
        Me.LabelComponent38.Size = New System.Drawing.SizeF(100.0!, 40.0!)
        Me.LabelComponent38.Text = "meta 9595"
        Me.LabelComponent38.ZOrder = -1001
        '
        'LabelComponent39
        '
        Me.LabelComponent39.AppearanceText.Font = New System.Drawing.Font("Tahoma", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent39.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent39.Name = "LabelComponent1Copy0"
        Me.LabelComponent39.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(255.0!, 45.0!)
        Me.LabelComponent39.Size = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.LabelComponent39.Text = "VENTAS 108205.36"
        Me.LabelComponent39.ZOrder = -1001
        '
        'LabelComponent40
        '
        Me.LabelComponent40.AppearanceText.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent40.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent40.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Blue")
        Me.LabelComponent40.Name = "CircularGauge1_Label3"
        Me.LabelComponent40.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(270.0!, 90.0!)
        Me.LabelComponent40.Size = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.LabelComponent40.Text = "ALCANCE 120.36 %"
        Me.LabelComponent40.ZOrder = -1001
        '
        'LabelComponent41
        '
        Me.LabelComponent41.AppearanceText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComponent41.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        Me.LabelComponent41.Name = "CircularGauge1_Label4"
        Me.LabelComponent41.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(290.0!, 125.0!)
        Me.LabelComponent41.Size = New System.Drawing.SizeF(125.0!, 15.0!)
        Me.LabelComponent41.Text = "Dia actual : 14/10/2020"
        Me.LabelComponent41.ZOrder = -1001
        '
        'LabelComponent42
        '
        Me.LabelComponent42.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent42.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent42.Name = "CircularGauge1_Label5"
        Me.LabelComponent42.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 180.0!)
        Me.LabelComponent42.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent42.Text = "Meta acumulada mes : "
        Me.LabelComponent42.ZOrder = -1001
        '
        'LabelComponent43
        '
        Me.LabelComponent43.AppearanceText.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent43.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:LimeGreen")
        Me.LabelComponent43.Name = "CircularGauge1_Label6"
        Me.LabelComponent43.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(300.0!, 200.0!)
        Me.LabelComponent43.Size = New System.Drawing.SizeF(300.0!, 15.0!)
        Me.LabelComponent43.Text = "Alcance acumulado mes : "
        Me.LabelComponent43.ZOrder = -1001
        '
        'ArcScaleRangeBarComponent13
        '
        Me.ArcScaleRangeBarComponent13.ArcScale = Me.ArcScaleComponent13
        Me.ArcScaleRangeBarComponent13.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent13.Name = "circularGauge3_RangeBar2"
        Me.ArcScaleRangeBarComponent13.RoundedCaps = True
        Me.ArcScaleRangeBarComponent13.ShowBackground = True
        Me.ArcScaleRangeBarComponent13.StartOffset = 90.0!
        Me.ArcScaleRangeBarComponent13.ZOrder = -10
        '
        'ArcScaleComponent13
        '
        Me.ArcScaleComponent13.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent13.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent13.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent13.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent13.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent13.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent13.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent13.EndAngle = 90.0!
        Me.ArcScaleComponent13.MajorTickCount = 20
        Me.ArcScaleComponent13.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent13.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent13.MajorTickmark.ShapeType = CType(15, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        Me.ArcScaleComponent13.MajorTickmark.TextOrientation = CType(3, DevExpress.XtraGauges.Core.Model.LabelOrientation)
        Me.ArcScaleComponent13.MaxValue = 200.0!
        Me.ArcScaleComponent13.MinorTickCount = 8
        Me.ArcScaleComponent13.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent13.MinorTickmark.ShapeType = CType(34, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        Me.ArcScaleComponent13.Name = "scale1"
        Me.ArcScaleComponent13.RescalingBestValues = True
        Me.ArcScaleComponent13.StartAngle = -230.0!
        Me.ArcScaleComponent13.Value = 40.0!
        '
        'ArcScaleRangeBarComponent14
        '
        Me.ArcScaleRangeBarComponent14.AppearanceRangeBar.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:ForestGreen")
        Me.ArcScaleRangeBarComponent14.ArcScale = Me.ArcScaleComponent14
        Me.ArcScaleRangeBarComponent14.EndOffset = 0.0!
        Me.ArcScaleRangeBarComponent14.Name = "ArcScaleRangeBarComponent1Copy0"
        Me.ArcScaleRangeBarComponent14.RoundedCaps = True
        Me.ArcScaleRangeBarComponent14.ShowBackground = True
        Me.ArcScaleRangeBarComponent14.StartOffset = 68.0!
        Me.ArcScaleRangeBarComponent14.ZOrder = -10
        '
        'ArcScaleComponent14
        '
        Me.ArcScaleComponent14.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent14.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent14.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent14.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent14.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ArcScaleComponent14.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.ArcScaleComponent14.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent14.EndAngle = -73.0!
        Me.ArcScaleComponent14.MajorTickCount = 0
        Me.ArcScaleComponent14.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent14.MajorTickmark.ShapeOffset = -14.0!
        Me.ArcScaleComponent14.MajorTickmark.ShapeType = CType(67, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        Me.ArcScaleComponent14.MajorTickmark.TextOrientation = CType(3, DevExpress.XtraGauges.Core.Model.LabelOrientation)
        Me.ArcScaleComponent14.MaxValue = 30.0!
        Me.ArcScaleComponent14.MinorTickCount = 0
        Me.ArcScaleComponent14.MinorTickmark.ShapeOffset = -7.0!
        Me.ArcScaleComponent14.MinorTickmark.ShapeType = CType(68, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        Me.ArcScaleComponent14.Name = "ArcScaleComponent1Copy0"
        Me.ArcScaleComponent14.RadiusX = 59.0!
        Me.ArcScaleComponent14.RadiusY = 59.0!
        Me.ArcScaleComponent14.StartAngle = -230.0!
        Me.ArcScaleComponent14.Value = 10.0!
        '
        'LabelComponent3
        '
        Me.LabelComponent3.AppearanceText.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LabelComponent3.AppearanceText.Format = New DevExpress.XtraGauges.Core.Drawing.StringFormatObject(System.Drawing.StringAlignment.Far, System.Drawing.StringAlignment.Center, System.Drawing.StringTrimming.Character, System.Drawing.StringFormatFlags.NoClip)
        Me.LabelComponent3.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Yellow")
        Me.LabelComponent3.Name = "circularGauge3_Label1"
        Me.LabelComponent3.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(130.0!, 110.0!)
        Me.LabelComponent3.Size = New System.Drawing.SizeF(120.0!, 20.0!)
        Me.LabelComponent3.Text = "95"
        Me.LabelComponent3.ZOrder = -1001
        '
        'AvanceMeta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1375, 622)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "AvanceMeta"
        Me.Text = "Avance de Meta"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMesesCC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageGlobal.ResumeLayout(False)
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageIndicatorComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMCH.ResumeLayout(False)
        CType(Me.CircularGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageIndicatorComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageFINA.ResumeLayout(False)
        CType(Me.CircularGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageIndicatorComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageEXIT.ResumeLayout(False)
        CType(Me.CircularGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageIndicatorComponent4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMILK.ResumeLayout(False)
        CType(Me.CircularGauge5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageIndicatorComponent5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBLUES.ResumeLayout(False)
        CType(Me.CircularGauge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageIndicatorComponent6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageKORDA.ResumeLayout(False)
        CType(Me.CircularGauge7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageIndicatorComponent7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
