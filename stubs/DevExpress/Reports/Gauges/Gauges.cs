// Stand-in for DevExpress.XtraGauges: a gauge control holds circular gauges (scales with a value and
// range, range bars, labels) and draws them plainly: an arc per scale, filled up to its value, and the labels.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraGauges.Core.Base
{
    /// <summary>
    /// GaugeControl paints each gauge in Gauges. A CircularGauge draws every scale as a grey arc,
    /// overlaid with an arc filled up to the scale's value. The fill takes its colour from the
    /// first range bar tied to that scale. The gauge then draws its labels, all in a 250 by 250
    /// model square scaled into Bounds. Components learn their gauge through ComponentList.Add, and
    /// gauges learn their control through GaugeCollection.AddRange, so that setting a scale's Value
    /// or a label's Text repaints the control.
    /// </summary>
    public struct PointF2D
    {
        public PointF2D(float x, float y) : this() { X = x; Y = y; }
        public float X { get; set; }
        public float Y { get; set; }
    }
}

namespace DevExpress.XtraGauges.Core.Model
{
    public enum DigitalBackgroundShapeSetType { Style8, Style7, Style07, InvertedTrapezoid, Shape13Segment, ShapeSet7, SegmentedShape7, DigitalFull, UserDefined7, Shape7, BevelledCorner, TriangleUL, UpperRightBevel, SingleSegmentShape16x9, Type07, UpperRoundedRectangle, UniversalSet8of8Segment, UserPath_Image_8, Interval4, small_el, SetupEight, UserDefinedManagedPath, FlowerRectangular, Style31, Style23, Inherit, UpDown_Down, FirstStandard7, PowerOff, InfoBoard, BaseSet7, Variant7, DigitSymbol, Style16, DT8s, Style02Segment, BaseFull, UltraFlat, HorizontalSixteen, Style5, ElementsOff8, F3, Style22, SemiOvalFlat2, Style14, ComplexCutCornerFlat, BaseDown, Shape7Segment, SingleRoundedRectangleWithVerticalLine, DigitalFont, OutlineShapeSetType07, FillMedium }
    public enum BackgroundLayerShapeType { CircularFull_Default, CircularQuarter_BottomRight }
    public enum EffectLayerShapeType { CircularFull_Default, RoundWithOffsetQuarter_BottomRight }
    public enum NeedleShapeType { CircularFull_Default, CircularOneSide_1 }
    public enum SpindleCapShapeType { CircularFull, CircularFull_Default }
    public enum TickmarkShapeType { Style15, Style34, Style67, Style68, BarSeventeen, BarSixteen, Circular_Style1_1 }
    public enum LabelOrientation { Default, LeftToRight, TopDown, BottomUp, Radial, Tangent }

    public class TickmarkOptions
    {
        public string FormatString { get; set; } = "{0:F0}";
        public float ShapeOffset { get; set; }
        public float TextOffset { get; set; }
        public TickmarkShapeType ShapeType { get; set; }
        public LabelOrientation TextOrientation { get; set; }
    }
}

namespace DevExpress.XtraGauges.Core.Drawing
{
    public class BrushObject
    {
        public Color Color { get; protected set; } = Color.Black;
        public Brush GetBrush() { return new SolidBrush(Color); }
    }

    /// <summary>A brush given as "Color:Name" or "Color:#AARRGGBB".</summary>
    public class SolidBrushObject : BrushObject
    {
        public SolidBrushObject(Color color) { Color = color; }
        public SolidBrushObject(string definition)
        {
            var v = (definition ?? "").Trim();
            if (v.StartsWith("Color:", StringComparison.OrdinalIgnoreCase)) v = v.Substring(6);
            if (v.StartsWith("#")) Color = Color.FromArgb(int.Parse(v.Substring(1).PadLeft(8, 'F'), NumberStyles.HexNumber));
            else if (v.Length > 0) Color = Color.FromName(v);
        }
    }

    public class StringFormatObject
    {
        public StringFormatObject(StringAlignment alignment, StringAlignment lineAlignment, StringTrimming trimming, StringFormatFlags flags)
        { NativeFormat = new StringFormat(flags) { Alignment = alignment, LineAlignment = lineAlignment, Trimming = trimming }; }
        public StringFormat NativeFormat { get; }
    }

    /// <summary>"Opacity[0.5]".</summary>
    public class OpacityShader
    {
        public OpacityShader(string definition)
        {
            var m = System.Text.RegularExpressions.Regex.Match(definition ?? "", @"[\d.]+");
            Opacity = m.Success ? float.Parse(m.Value, CultureInfo.InvariantCulture) : 1f;
        }
        public float Opacity { get; }
    }

    public class BaseShapeAppearance
    {
        public BrushObject ContentBrush { get; set; } = new SolidBrushObject(Color.SteelBlue);
        public BrushObject BorderBrush { get; set; } = new SolidBrushObject(Color.Black);
        public BrushObject BackgroundBrush { get; set; } = new SolidBrushObject(Color.Gainsboro);
    }

    public class BaseTextAppearance
    {
        public Font Font { get; set; } = new Font("Tahoma", 8f);
        public BrushObject TextBrush { get; set; } = new SolidBrushObject(Color.Black);
        public StringFormatObject Format { get; set; }
    }
}

namespace DevExpress.XtraGauges.Base
{
    public interface IGauge
    {
        string Name { get; set; }
        Rectangle Bounds { get; set; }
        void Draw(Graphics g);
    }
}

namespace DevExpress.XtraGauges.Win
{
    using DevExpress.XtraGauges.Base;

    [Flags] public enum TargetElement { None = 0, RangeBar = 1, ImageIndicator = 2, Label = 4, Needle = 8, Tick = 16, Text = 32 }

    public class ColorScheme
    {
        public Color Color { get; set; } = Color.Empty;
        public TargetElement TargetElements { get; set; }
    }

    public class GaugeCollection : List<IGauge>
    {
        internal Control Owner;
        public void AddRange(IGauge[] gauges)
        {
            base.AddRange(gauges);
            foreach (var g in gauges.OfType<Gauges.Circular.CircularGauge>()) g.Owner = Owner;
            Owner?.Invalidate();
        }
    }

    public class GaugeControl : Control, ISupportInitialize
    {
        public GaugeControl() { Gauges = new GaugeCollection { Owner = this }; DoubleBuffered = true; BackColor = Color.White; }
        public GaugeCollection Gauges { get; }
        public bool AutoLayout { get; set; } = true;
        /// <summary>
        /// ColorScheme is stored but never applied when painting, unlike the library, which
        /// recolours the target elements with it.
        /// </summary>
        public ColorScheme ColorScheme { get; } = new ColorScheme();
        public void BeginInit() { }
        public void EndInit() { Invalidate(); }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var g in Gauges)
            {
                // With AutoLayout each gauge is given the whole client area, so several gauges
                // overlap; the library arranges them side by side.
                if (AutoLayout) g.Bounds = ClientRectangle;
                g.Draw(e.Graphics);
            }
        }
    }
}

namespace DevExpress.XtraGauges.Win.Base
{
    using DevExpress.XtraGauges.Core.Base;
    using DevExpress.XtraGauges.Core.Drawing;

    public class GaugeComponent : Component, ISupportInitialize
    {
        public string Name { get; set; }
        public int ZOrder { get; set; }
        internal Gauges.Circular.CircularGauge Gauge;
        protected void Changed() { Gauge?.Owner?.Invalidate(); }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class LabelComponent : GaugeComponent
    {
        string text = "";
        public string Text { get { return text; } set { text = value; Changed(); } }
        public BaseTextAppearance AppearanceText { get; } = new BaseTextAppearance();
        public PointF2D Position { get; set; }
        public SizeF Size { get; set; } = new SizeF(100, 20);
    }

    public class ImageIndicatorComponent : GaugeComponent
    {
        public PointF2D Position { get; set; }
        public int StateIndex { get; set; }
        public Image Image { get; set; }
    }
}

namespace DevExpress.XtraGauges.Win.Gauges.Digital
{
    using DevExpress.XtraGauges.Core.Base;
    using DevExpress.XtraGauges.Core.Model;

    public class DigitalBackgroundLayerComponent : Win.Base.GaugeComponent
    {
        public PointF2D TopLeft { get; set; }
        public PointF2D BottomRight { get; set; }
        public DigitalBackgroundShapeSetType ShapeType { get; set; }
    }
}

namespace DevExpress.XtraGauges.Win.Gauges.Circular
{
    using DevExpress.XtraGauges.Base;
    using DevExpress.XtraGauges.Core.Base;
    using DevExpress.XtraGauges.Core.Drawing;
    using DevExpress.XtraGauges.Core.Model;
    using DevExpress.XtraGauges.Win.Base;

    public class ComponentList<T> : List<T> where T : GaugeComponent
    {
        readonly CircularGauge gauge;
        internal ComponentList(CircularGauge gauge) { this.gauge = gauge; }
        public new void Add(T item) { item.Gauge = gauge; base.Add(item); }
        public void AddRange(T[] items) { foreach (var i in items) Add(i); }
    }

    public class ArcScaleComponent : GaugeComponent
    {
        float value;
        public float Value { get { return value; } set { this.value = value; Changed(); } }
        public float MinValue { get; set; }
        public float MaxValue { get; set; } = 100;
        public float StartAngle { get; set; } = -240;
        public float EndAngle { get; set; } = 60;
        public int MajorTickCount { get; set; } = 5;
        public int MinorTickCount { get; set; } = 4;
        public PointF2D Center { get; set; } = new PointF2D(125, 125);
        public float RadiusX { get; set; } = 107;
        public float RadiusY { get; set; } = 107;
        public bool RescalingBestValues { get; set; }
        public TickmarkOptions MajorTickmark { get; } = new TickmarkOptions();
        public TickmarkOptions MinorTickmark { get; } = new TickmarkOptions();
        public BaseShapeAppearance AppearanceMajorTickmark { get; } = new BaseShapeAppearance();
        public BaseShapeAppearance AppearanceMinorTickmark { get; } = new BaseShapeAppearance();
        public BaseTextAppearance AppearanceTickmarkText { get; } = new BaseTextAppearance();

        /// <summary>The share of the range the value reaches, 0 to 1.</summary>
        public float Percent { get { var span = MaxValue - MinValue; return span == 0 ? 0 : Math.Max(0, Math.Min(1, (Value - MinValue) / span)); } }
    }

    public class ArcScaleRangeBarComponent : GaugeComponent
    {
        public ArcScaleComponent ArcScale { get; set; }
        public float StartOffset { get; set; }
        public float EndOffset { get; set; }
        public bool RoundedCaps { get; set; }
        public bool ShowBackground { get; set; }
        public BaseShapeAppearance AppearanceRangeBar { get; } = new BaseShapeAppearance();
    }

    public class ArcScaleBackgroundLayerComponent : GaugeComponent
    {
        public ArcScaleComponent ArcScale { get; set; }
        public PointF2D ScaleCenterPos { get; set; }
        public BackgroundLayerShapeType ShapeType { get; set; }
        public SizeF Size { get; set; }
    }

    public class ArcScaleEffectLayerComponent : GaugeComponent
    {
        public ArcScaleComponent ArcScale { get; set; }
        public OpacityShader Shader { get; set; }
        public EffectLayerShapeType ShapeType { get; set; }
        public SizeF Size { get; set; }
    }

    public class ArcScaleNeedleComponent : GaugeComponent
    {
        public ArcScaleComponent ArcScale { get; set; }
        public NeedleShapeType ShapeType { get; set; }
    }

    public class ArcScaleSpindleCapComponent : GaugeComponent
    {
        public ArcScaleComponent ArcScale { get; set; }
        public SpindleCapShapeType ShapeType { get; set; }
        public SizeF Size { get; set; }
    }

    public class CircularGauge : Component, IGauge, ISupportInitialize
    {
        public string Name { get; set; }
        public Rectangle Bounds { get; set; } = new Rectangle(0, 0, 250, 250);
        public ComponentList<ArcScaleComponent> Scales { get; }
        public ComponentList<ArcScaleRangeBarComponent> RangeBars { get; }
        public ComponentList<LabelComponent> Labels { get; }
        public ComponentList<ImageIndicatorComponent> Images { get; }
        public ComponentList<ArcScaleBackgroundLayerComponent> BackgroundLayers { get; }
        public ComponentList<ArcScaleEffectLayerComponent> EffectLayers { get; }
        public ComponentList<ArcScaleNeedleComponent> Needles { get; }
        public ComponentList<ArcScaleSpindleCapComponent> SpindleCaps { get; }
        public CircularGauge()
        {
            Scales = new ComponentList<ArcScaleComponent>(this);
            RangeBars = new ComponentList<ArcScaleRangeBarComponent>(this);
            Labels = new ComponentList<LabelComponent>(this);
            Images = new ComponentList<ImageIndicatorComponent>(this);
            BackgroundLayers = new ComponentList<ArcScaleBackgroundLayerComponent>(this);
            EffectLayers = new ComponentList<ArcScaleEffectLayerComponent>(this);
            Needles = new ComponentList<ArcScaleNeedleComponent>(this);
            SpindleCaps = new ComponentList<ArcScaleSpindleCapComponent>(this);
        }
        internal Control Owner;
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>Scales are laid out in a 250 x 250 model square scaled into Bounds.</summary>
        public void Draw(Graphics g)
        {
            var state = g.Save();
            g.SmoothingMode = SmoothingMode.AntiAlias;
            g.TranslateTransform(Bounds.X, Bounds.Y);
            float k = Math.Min(Bounds.Width, Bounds.Height) / 250f;
            g.ScaleTransform(k, k);
            // Only scales and labels are drawn. Needles, tickmarks, background and effect layers,
            // spindle caps and images are kept but not painted, while the library draws them.
            foreach (var s in Scales)
            {
                var rect = new RectangleF(s.Center.X - s.RadiusX, s.Center.Y - s.RadiusY, s.RadiusX * 2, s.RadiusY * 2);
                float sweep = s.EndAngle - s.StartAngle;
                var bar = RangeBars.FirstOrDefault(b => b.ArcScale == s);
                using (var back = new Pen(Color.Gainsboro, 12)) g.DrawArc(back, rect, s.StartAngle, sweep);
                var color = bar?.AppearanceRangeBar.ContentBrush.Color ?? Color.SteelBlue;
                if (s.Percent > 0) using (var fill = new Pen(color, 12)) g.DrawArc(fill, rect, s.StartAngle, sweep * s.Percent);
            }
            foreach (var l in Labels)
            {
                var r = new RectangleF(l.Position.X - l.Size.Width / 2, l.Position.Y - l.Size.Height / 2, l.Size.Width, l.Size.Height);
                using (var b = l.AppearanceText.TextBrush.GetBrush())
                    g.DrawString(l.Text ?? "", l.AppearanceText.Font, b, r, l.AppearanceText.Format?.NativeFormat ?? new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center });
            }
            g.Restore(state);
        }
    }
}
