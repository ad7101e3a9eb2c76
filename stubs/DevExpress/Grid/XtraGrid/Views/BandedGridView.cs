// Stand-in for the DevExpress banded grid views (DevExpress.XtraGrid.Views.BandedGrid): a grid view whose
// columns sit under bands; shown as a plain table in band order. Only the members the callers of 006 use.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid.Views.BandedGrid
{
    public class BandedGridViewAppearances : GridViewAppearances
    {
        public AppearanceObject BandPanel { get; } = new AppearanceObject();
        public AppearanceObject BandPanelBackground { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanelBackground { get; } = new AppearanceObject();
    }

    public class BandedGridViewPrintAppearances : GridViewPrintAppearances
    {
        public AppearanceObject BandPanel { get; } = new AppearanceObject();
    }

    public class BandedGridColumn : GridColumn
    {
        internal GridBand ownerBand;
        public GridBand OwnerBand
        {
            get => ownerBand;
            set { ownerBand?.Columns.Remove(this); value?.Columns.Add(this); }
        }
        public int ColVIndex { get; set; } = -1;
        public int RowIndex { get; set; }
        public bool AutoFillDown { get; set; }
    }

    public class GridBandColumnCollection : List<BandedGridColumn>
    {
        readonly GridBand band;
        internal GridBandColumnCollection(GridBand band) { this.band = band; }
        public new void Add(BandedGridColumn column)
        {
            if (Contains(column)) return;
            if (column.ownerBand != null && column.ownerBand != band) column.ownerBand.Columns.Remove(column);
            column.ownerBand = band;
            base.Add(column);
        }
        public new bool Remove(BandedGridColumn column)
        {
            if (column.ownerBand == band) column.ownerBand = null;
            return base.Remove(column);
        }
        public void AddRange(BandedGridColumn[] columns) { foreach (var c in columns) Add(c); }
    }

    public class GridBand : Component
    {
        public GridBand() { Columns = new GridBandColumnCollection(this); Children = new GridBandCollection(); }
        public string Name { get; set; } = "";
        public string Caption { get; set; } = "";
        public int Width { get; set; } = 75;
        public int MinWidth { get; set; }
        public int VisibleIndex { get; set; }
        public bool Visible { get; set; } = true;
        public DevExpress.XtraGrid.Columns.FixedStyle Fixed { get; set; }
        public StringAlignment ImageAlignment { get; set; }
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public GridBandColumnCollection Columns { get; }
        public GridBandCollection Children { get; }
        public object Tag { get; set; }

        /// <summary>This band's columns, then its children's, in order.</summary>
        internal IEnumerable<BandedGridColumn> AllColumns() =>
            Columns.Concat(Children.Where(b => b.Visible).OrderBy(b => b.VisibleIndex).SelectMany(b => b.AllColumns()));
    }

    public class GridBandCollection : List<GridBand>
    {
        public void AddRange(GridBand[] bands) => base.AddRange(bands);
        public GridBand AddBand(string caption) { var b = new GridBand { Caption = caption }; Add(b); return b; }
        public GridBand this[string name] => Find(b => b.Name == name);
    }

    public class BandedGridView : GridView
    {
        public BandedGridView() { }
        public BandedGridView(GridControl gridControl) : base(gridControl) { }

        public GridBandCollection Bands { get; } = new GridBandCollection();
        public new BandedGridViewAppearances Appearance => (BandedGridViewAppearances)base.Appearance;
        public new BandedGridViewPrintAppearances AppearancePrint => (BandedGridViewPrintAppearances)base.AppearancePrint;
        protected override GridViewAppearances CreateAppearances() => new BandedGridViewAppearances();
        protected override GridViewPrintAppearances CreatePrintAppearances() => new BandedGridViewPrintAppearances();

        /// <summary>Visible columns in band order; columns outside any band follow by VisibleIndex.</summary>
        public override GridColumnReadOnlyCollection VisibleColumns
        {
            get
            {
                if (Bands.Count == 0) return base.VisibleColumns;
                var inBands = Bands.Where(b => b.Visible).OrderBy(b => b.VisibleIndex).SelectMany(b => b.AllColumns())
                    .Where(c => c.Visible && Columns.Contains(c)).Cast<GridColumn>().ToList();
                var loose = base.VisibleColumns.Where(c => !(c is BandedGridColumn bc) || bc.OwnerBand == null);
                return new GridColumnReadOnlyCollection(inBands.Concat(loose));
            }
        }
    }

    /// <summary>
    /// Adds nothing to BandedGridView in this stub, so RowIndex and AutoFillDown don't change the
    /// order of VisibleColumns; the real advanced banded view lays a band's columns out in several
    /// rows.
    /// </summary>
    public class AdvBandedGridView : BandedGridView
    {
        public AdvBandedGridView() { }
        public AdvBandedGridView(GridControl gridControl) : base(gridControl) { }
    }
}
