// Stand-in for DevExpress.XtraLayout: a LayoutControl is a Panel keeping its controls where the designer put them;
// SaveLayoutToXml/RestoreLayoutFromXml write and read back the bounds of its controls.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Linq;
using DevExpress.Utils;

namespace DevExpress.XtraLayout
{
    public class LayoutControlGroup : Component, ISupportInitialize
    {
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public string CustomizationFormText { get; set; } = "";
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        public bool GroupBordersVisible { get; set; } = true;
        public bool TextVisible { get; set; } = true;
        public Point Location { get; set; }
        public Size Size { get; set; }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class LayoutControl : Panel, ISupportInitialize
    {
        /// <summary>
        /// This Root only holds settings and places no control; DevExpress positions controls
        /// through the layout items of its root group, while this stub leaves each control at the
        /// bounds it was given.
        /// </summary>
        public LayoutControlGroup Root { get; set; } = new LayoutControlGroup();

        public void SaveLayoutToXml(string path)
        {
            var root = new XElement("Layout");
            foreach (Control c in Controls)
                root.Add(new XElement("Control", new XAttribute("Name", c.Name ?? ""), new XAttribute("X", c.Left), new XAttribute("Y", c.Top),
                    new XAttribute("Width", c.Width), new XAttribute("Height", c.Height), new XAttribute("Visible", c.Visible)));
            root.Save(path);
        }

        public void RestoreLayoutFromXml(string path)
        {
            var root = XElement.Load(path);
            foreach (var e in root.Elements("Control"))
            {
                var found = Controls.Find((string)e.Attribute("Name"), false);
                if (found.Length == 0) continue;
                found[0].SetBounds((int)e.Attribute("X"), (int)e.Attribute("Y"), (int)e.Attribute("Width"), (int)e.Attribute("Height"));
                found[0].Visible = (bool)e.Attribute("Visible");
            }
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}

namespace DevExpress.XtraLayout.Converter
{
    /// <summary>Design-time converter; nothing to do at run time.</summary>
    public class LayoutConverter : Component
    {
        public LayoutConverter() { }
        public LayoutConverter(IContainer container) { container?.Add(this); }
    }
}
