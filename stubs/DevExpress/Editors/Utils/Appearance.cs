// Stand-in for DevExpress.Utils appearance objects: AppearanceObject, its Options and TextOptions.
// Designer settings are kept; controls read Font/ForeColor/BackColor and the horizontal alignment.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseBackColor { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseTextOptions { get; set; }
        public bool UseImage { get; set; }
    }

    public class TextOptions
    {
        public HorzAlignment HAlignment { get; set; }
        public VertAlignment VAlignment { get; set; }
        public WordWrap WordWrap { get; set; }
        public Trimming Trimming { get; set; }
        public HKeyPrefix HotkeyPrefix { get; set; }

        /// <summary>The WinForms alignment of HAlignment (Default is Near).</summary>
        public HorizontalAlignment ToHorizontalAlignment() =>
            HAlignment == HorzAlignment.Center ? HorizontalAlignment.Center
            : HAlignment == HorzAlignment.Far ? HorizontalAlignment.Right : HorizontalAlignment.Left;
    }

    public class AppearanceObject
    {
        Font font;
        Color backColor = Color.Empty, foreColor = Color.Empty;

        public AppearanceObject() { }

        /// <summary>Raised when a colour or the font changes, so an owner control can repaint with it.</summary>
        public event EventHandler Changed;

        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();
        public LinearGradientMode GradientMode { get; set; }
        public Color BackColor { get => backColor; set { backColor = value; Options.UseBackColor = true; OnChanged(); } }
        public Color BackColor2 { get; set; }
        public Color ForeColor { get => foreColor; set { foreColor = value; Options.UseForeColor = true; OnChanged(); } }
        public Color BorderColor { get; set; }
        public Font Font { get => font; set { font = value; Options.UseFont = value != null; OnChanged(); } }
        public Image Image { get; set; }
        public FontStyle FontStyleDelta { get; set; }
        public ContentAlignment ImageAlign { get; set; } = ContentAlignment.MiddleCenter;

        void OnChanged() => Changed?.Invoke(this, EventArgs.Empty);

        /// <summary>Puts the colours and font that were set onto a WinForms control.</summary>
        public void ApplyTo(Control c)
        {
            if (c == null) return;
            if (Options.UseFont && font != null) c.Font = font;
            if (Options.UseForeColor && !foreColor.IsEmpty) c.ForeColor = foreColor;
            if (Options.UseBackColor && !backColor.IsEmpty)
                try { c.BackColor = backColor; } catch (ArgumentException) { } // a transparent colour the control cannot take
        }
    }

    public class SerializableAppearanceObject : AppearanceObject { }

    /// <summary>Format of a displayed value: FormatType + FormatString, applied by GetDisplayText.</summary>
    public class FormatInfo
    {
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; } = "";
        public IFormatProvider Format { get; set; }

        public string GetDisplayText(object value)
        {
            if (value == null || value is DBNull) return "";
            if (FormatType == FormatType.None || string.IsNullOrEmpty(FormatString) || !(value is IFormattable f))
                return Convert.ToString(value);
            string fs = FormatString;
            try { return fs.Contains("{") ? string.Format(Format, fs, value) : f.ToString(fs, Format); }
            catch (FormatException) { return Convert.ToString(value); } // a format it can't read ("{dd/MM/yyyy}") shows the plain value
        }
    }
}
