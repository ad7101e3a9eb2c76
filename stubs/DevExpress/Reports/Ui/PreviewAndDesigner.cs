// Stand-in for the DevExpress print-preview ribbon items and the report designer (DevExpress.XtraReports.UserDesigner):
// ribbon and dock items are plain bar items that run their command; XRDesignPanel shows a report's bands and
// controls in a tree with a property grid, and marks the report changed when a property is edited.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraPrinting.Preview
{
    /// <summary>
    /// The ribbon items, dock panels and combo boxes here add only settable properties to their
    /// base types. XRDesignPanel stands in for the visual designer with a tree and a property grid.
    /// OpenReport rebuilds the tree from the report's bands downward. Selecting a node shows that
    /// band or control in the grid, and any edit made in the grid sets ReportState to Changed.
    /// </summary>
    public enum PrintPreviewRibbonPageGroupKind { Document, Print, PageSetup, Navigation, Zoom, Background, Export, Close }

    public class PrintPreviewBarItem : BarButtonItem
    {
        public PrintingSystemCommand Command { get; set; }
        public object ContextSpecifier { get; set; }
    }

}

namespace DevExpress.XtraReports.UserDesigner
{
    public enum ReportState { None, Opening, Opened, Changed, Saved }
    public enum XRDesignRibbonPageGroupKind { Report, Edit, Font, Alignment, Layout, Zoom, View, Scripts, HtmlNavigation }

    public enum ReportCommand
    {
        None, NewReport, SaveFile, AlignToGrid, AlignLefts, AlignCenters, AlignRights, AlignTops, AlignMiddles, AlignBottoms,
        SizeToControlWidth, SizeToGrid, SizeToControlHeight, SizeToControl, HorizSpaceMakeEqual, HorizSpaceIncrease,
        HorizSpaceDecrease, HorizSpaceConcatenate, VertSpaceMakeEqual, VertSpaceIncrease, VertSpaceDecrease,
        VertSpaceConcatenate, CenterHorizontally, CenterVertically, BringToFront, SendToBack, FontBold, FontItalic,
        FontUnderline, ForeColor, BackColor, JustifyLeft, JustifyCenter, JustifyRight, JustifyJustify, NewReportWizard,
        OpenFile, SaveFileAs, Cut, Copy, Paste, Undo, Redo, Zoom, ZoomIn, ZoomOut, ShowScriptsTab, HtmlBackward,
        HtmlForward, HtmlHome, HtmlRefresh, HtmlFind, Delete, SaveAll, Exit, ShowPreviewTab, ShowDesignerTab
    }

    public class CommandBarItem : BarButtonItem
    {
        public ReportCommand Command { get; set; }
    }

    public class CommandColorBarItem : CommandBarItem
    {
        public bool CloseSubMenuOnClick { get; set; }
    }

    public class ScriptsCommandBarItem : CommandBarItem { }

    public class BarDockPanelsListItem : BarDockingMenuItem
    {
        public bool ShowCustomizationItem { get; set; }
        public bool ShowDockPanels { get; set; }
        public bool ShowToolbars { get; set; }
    }


    public class XRDesignDockManager : DevExpress.XtraBars.Docking.DockManager
    {
        public XRDesignDockManager() { }
        public XRDesignDockManager(IContainer container) : base(container) { }
        public XRDesignPanel XRDesignPanel { get; set; }
        public DevExpress.Utils.ImageCollectionStreamer ImageStream { get; set; }
    }

    public class DesignControlContainer : DevExpress.XtraBars.Docking.ControlContainer { }

    public class DesignDockPanel : DevExpress.XtraBars.Docking.DockPanel
    {
        public XRDesignPanel XRDesignPanel { get; set; }
    }
    public class ToolBoxDockPanel : DesignDockPanel { }
    public class ReportExplorerDockPanel : DesignDockPanel { }
    public class FieldListDockPanel : DesignDockPanel { }
    public class PropertyGridDockPanel : DesignDockPanel { }

    public class DesignRepositoryItemComboBox : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { }
    public class RecentlyUsedItemsComboBox : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { }

    /// <summary>Shows the open report as a tree of bands and controls beside a property grid.</summary>
    public class XRDesignPanel : Panel, System.ComponentModel.ISupportInitialize
    {
        readonly TreeView tree = new TreeView { Dock = DockStyle.Left, Width = 260, HideSelection = false };
        readonly PropertyGrid grid = new PropertyGrid { Dock = DockStyle.Fill };

        public XRDesignPanel()
        {
            Controls.Add(grid);
            Controls.Add(tree);
            tree.AfterSelect += (s, e) => grid.SelectedObject = e.Node.Tag;
            grid.PropertyValueChanged += (s, e) => ReportState = ReportState.Changed;
        }

        public XtraReport Report { get; private set; }
        public ReportState ReportState { get; set; }
        public void BeginInit() { }
        public void EndInit() { }

        public void OpenReport(XtraReport report)
        {
            Report = report;
            tree.Nodes.Clear();
            var root = tree.Nodes.Add(report.DisplayName ?? report.Name ?? report.GetType().Name);
            root.Tag = report;
            foreach (Band b in report.Bands) Add(root.Nodes, b);
            root.ExpandAll();
            tree.SelectedNode = root;
            ReportState = ReportState.Opened;
        }

        static void Add(TreeNodeCollection nodes, XRControl c)
        {
            var node = nodes.Add((c.Name ?? c.GetType().Name) + (string.IsNullOrEmpty(c.Text) ? "" : ": " + c.Text));
            node.Tag = c;
            // Tables and rows are walked through their Rows and Cells, and every other control
            // through Controls, so a table's cells appear as children of its rows.
            var children = c is XRTable t ? t.Rows.Cast<XRControl>() : c is XRTableRow r ? r.Cells.Cast<XRControl>() : c.Controls.Cast<XRControl>();
            foreach (var child in children) Add(node.Nodes, child);
        }

        public void SaveReport(string path) { Report?.SaveLayout(path); ReportState = ReportState.Saved; }
    }
}

namespace DevExpress.XtraRichEdit.UI
{
    public class RichEditBarController : Component
    {
        public RichEditControl RichEditControl { get; set; }
    }

    public class ClipboardBar : Bar { }
    public class FontBar : Bar { }
    public class ParagraphBar : Bar { }

    public class RichEditCommandBarItem : BarButtonItem
    {
        public RichEditControl RichEditControl { get; set; }
    }
    public class AddSpacingAfterParagraphItem : RichEditCommandBarItem { }
    public class AddSpacingBeforeParagraphItem : RichEditCommandBarItem { }
    public class RemoveSpacingAfterParagraphItem : RichEditCommandBarItem { }
    public class RemoveSpacingBeforeParagraphItem : RichEditCommandBarItem { }
    public class SetDoubleParagraphSpacingItem : RichEditCommandBarItem { }
    public class SetSesquialteralParagraphSpacingItem : RichEditCommandBarItem { }
    public class ShowLineSpacingFormItem : RichEditCommandBarItem { }
    public class ShowParagraphFormItem : RichEditCommandBarItem { }
    public class ToggleBulletedListItem : RichEditCommandBarItem { }
    public class ToggleMultiLevelListItem : RichEditCommandBarItem { }
    public class ToggleNumberingListItem : RichEditCommandBarItem { }
    public class ToggleShowWhitespaceItem : RichEditCommandBarItem { }
    public class DecreaseIndentItem : RichEditCommandBarItem { }
    public class IncreaseIndentItem : RichEditCommandBarItem { }
    public class FindItem : RichEditCommandBarItem { }
    public class ReplaceItem : RichEditCommandBarItem { }
    public class ChangeStyleItem : BarEditItem { }
}

namespace DevExpress.XtraRichEdit.Design
{
    public class RepositoryItemRichEditStyleEdit : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { }
}
