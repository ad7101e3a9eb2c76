// Stand-in for the DevExpress report bands (DevExpress.XtraReports.UI): sections of a report that the
// renderer prints once, per group or per data row.
using System.Collections;
using System.Linq;

namespace DevExpress.XtraReports.UI
{
    public class Band : XRControl
    {
        float height;
        public override float HeightF { get { return height; } set { height = value; } }
        /// <summary>
        /// The renderer in this stub reads none of PageBreak, KeepTogetherWithDetailReports or
        /// RepeatEveryPage, nor a group's GroupUnion or a footer's PrintAtBottom, so they change no
        /// output; DevExpress applies them when it splits the document into pages.
        /// </summary>
        public PageBreak PageBreak { get; set; }
        public bool KeepTogetherWithDetailReports { get; set; }
        public bool RepeatEveryPage { get; set; }
    }

    public class BandCollection : CollectionBase
    {
        readonly XRControl owner;
        public BandCollection(XRControl owner) { this.owner = owner; }
        public Band this[int index] { get { return (Band)List[index]; } }
        public Band this[string name] { get { return List.Cast<Band>().FirstOrDefault(b => b.Name == name); } }
        public int Add(Band band) { return List.Add(band); }
        public void AddRange(Band[] bands) { foreach (var b in bands) Add(b); }
        public void Remove(Band band) { List.Remove(band); }
        public T GetBandByType<T>() where T : Band { return List.OfType<T>().FirstOrDefault(); }
        protected override void OnInsertComplete(int index, object value) { ((Band)value).Parent = owner; }
    }

    public class DetailBand : Band
    {
        public GroupFieldCollection SortFields { get; } = new GroupFieldCollection();
        public int MultiColumn { get; set; }
    }

    public class PageHeaderBand : PageBand { }
    public class PageFooterBand : PageBand { }
    public class ReportHeaderBand : Band { }
    public class ReportFooterBand : Band { public bool PrintAtBottom { get; set; } }
    public class TopMarginBand : Band { }
    public class BottomMarginBand : Band { }

    public class PageBand : Band { public PrintOnPages PrintOn { get; set; } }

    public class GroupField
    {
        public GroupField() { }
        public GroupField(string fieldName) : this(fieldName, XRColumnSortOrder.Ascending) { }
        public GroupField(string fieldName, XRColumnSortOrder sortOrder) { FieldName = fieldName; SortOrder = sortOrder; }
        public string FieldName { get; set; }
        public XRColumnSortOrder SortOrder { get; set; } = XRColumnSortOrder.Ascending;
    }

    public class GroupFieldCollection : CollectionBase
    {
        public GroupField this[int index] { get { return (GroupField)List[index]; } }
        public int Add(GroupField field) { return List.Add(field); }
        public void AddRange(GroupField[] fields) { foreach (var f in fields) Add(f); }
        internal System.Collections.Generic.IEnumerable<GroupField> Items { get { return List.Cast<GroupField>(); } }
    }

    /// <summary>Level 0 is the group nearest the detail rows; higher levels enclose lower ones.</summary>
    public class GroupBand : Band
    {
        public int Level { get; set; }
    }

    public class GroupHeaderBand : GroupBand
    {
        public GroupFieldCollection GroupFields { get; } = new GroupFieldCollection();
        public GroupUnion GroupUnion { get; set; }
    }

    public class GroupFooterBand : GroupBand
    {
        public GroupFooterUnion GroupUnion { get; set; }
        public bool PrintAtBottom { get; set; }
    }
}
