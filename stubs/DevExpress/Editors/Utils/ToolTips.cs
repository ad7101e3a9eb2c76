// Stand-in for DevExpress.Utils super tooltips, images and shortcuts: kept as data (a bar item shows its
// SuperTip text as its tooltip).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public abstract class BaseToolTipItem
    {
        public string Text { get; set; } = "";
    }

    public class ToolTipItem : BaseToolTipItem
    {
        public int LeftIndent { get; set; }
        public Image Image { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    public class ToolTipTitleItem : ToolTipItem { }

    public class ToolTipItemCollection : List<BaseToolTipItem> { }

    public class SuperToolTip
    {
        public ToolTipItemCollection Items { get; } = new ToolTipItemCollection();
        public bool FixedTooltipWidth { get; set; }
        public int MaxWidth { get; set; }

        /// <summary>All item texts, one a line, as a plain tooltip shows them.</summary>
        public override string ToString() => string.Join(Environment.NewLine, Items.ConvertAll(i => i.Text));
    }

    /// <summary>A list of images, indexed by position.</summary>
    public class ImageCollection : Component, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        public ImageCollection() { }
        public ImageCollection(IContainer container) { container?.Add(this); }
        public List<Image> Images { get; } = new List<Image>();
        public ImageCollectionStreamer ImageStream { get; set; }
    }

    /// <summary>Designer-serialised images; the stand-in keeps none (missing images are blank).</summary>
    public class ImageCollectionStreamer
    {
        public ImageCollectionStreamer() { }
        public ImageCollectionStreamer(object owner) { }
    }

    public class KeyShortcut
    {
        public KeyShortcut() : this(Keys.None) { }
        public KeyShortcut(Keys key) { Key = key; }
        public Keys Key { get; }
        public bool IsExist => Key != Keys.None;
        public static readonly KeyShortcut Empty = new KeyShortcut();
        public override string ToString() => Key == Keys.None ? "" : Key.ToString();
    }

    public struct PointFloat
    {
        public PointFloat(float x, float y) { X = x; Y = y; }
        public float X { get; set; }
        public float Y { get; set; }
    }
}
