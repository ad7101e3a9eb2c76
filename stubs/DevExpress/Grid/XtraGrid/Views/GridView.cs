// Stand-in for the DevExpress grid view (DevExpress.XtraGrid.Views.Grid): rows and columns shown as a table;
// only the members the callers of 006 use.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Views.Grid
{
    public class GridViewAppearances
    {
        public AppearanceObject ColumnFilterButton { get; } = new AppearanceObject();
        public AppearanceObject ColumnFilterButtonActive { get; } = new AppearanceObject();
        public AppearanceObject CustomizationFormHint { get; } = new AppearanceObject();
        public AppearanceObject DetailTip { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject FilterCloseButton { get; } = new AppearanceObject();
        public AppearanceObject FilterPanel { get; } = new AppearanceObject();
        public AppearanceObject FixedLine { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupButton { get; } = new AppearanceObject();
        public AppearanceObject GroupFooter { get; } = new AppearanceObject();
        public AppearanceObject GroupPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject Preview { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject RowSeparator { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject TopNewRow { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
        public AppearanceObject ViewCaption { get; } = new AppearanceObject();
    }

    public class GridViewPrintAppearances
    {
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject FilterPanel { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupFooter { get; } = new AppearanceObject();
        public AppearanceObject GroupRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject Lines { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject Preview { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
    }

    public class GridOptionsView
    {
        public bool AllowCellMerge { get; set; }
        public GridAnimationType AnimationType { get; set; }
        public bool AutoCalcPreviewLineCount { get; set; }
        public bool ColumnAutoWidth { get; set; } = true;
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        public GroupDrawMode GroupDrawMode { get; set; }
        public GroupFooterShowMode GroupFooterShowMode { get; set; }
        public DevExpress.XtraEditors.Controls.FilterButtonShowMode HeaderFilterButtonShowMode { get; set; }
        public NewItemRowPosition NewItemRowPosition { get; set; }
        public bool RowAutoHeight { get; set; }
        public bool ShowAutoFilterRow { get; set; }
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ShowFooter { get; set; }
        public bool ShowGroupPanel { get; set; } = true;
        public bool ShowIndicator { get; set; } = true;
        public bool ShowColumnHeaders { get; set; } = true;
    }

    public class GridOptionsBehavior : ColumnViewOptionsBehavior { }

    public class GridOptionsCustomization
    {
        public bool AllowColumnMoving { get; set; } = true;
        public bool AllowFilter { get; set; } = true;
        public bool AllowGroup { get; set; } = true;
        public bool AllowRowSizing { get; set; }
        public bool AllowSort { get; set; } = true;
    }

    public class GridOptionsDetail { public DetailExpandButtonMode SmartDetailExpandButtonMode { get; set; } }
    public class GridOptionsFilter { public bool UseNewCustomFilterDialog { get; set; } }
    public class GridOptionsNavigation { public bool EnterMoveNextColumn { get; set; } }

    public class GridOptionsMenu
    {
        public bool EnableColumnMenu { get; set; } = true;
        public bool EnableFooterMenu { get; set; } = true;
        public bool EnableGroupPanelMenu { get; set; } = true;
        public bool ShowConditionalFormattingItem { get; set; }
    }

    public class GridOptionsPrint
    {
        public bool AutoWidth { get; set; } = true;
        public bool PrintDetails { get; set; }
        public bool PrintFilterInfo { get; set; }
        public bool PrintSelectedRowsOnly { get; set; }
    }

    public class GridOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        public bool InvertSelection { get; set; }
        public bool MultiSelect { get; set; }
        public GridMultiSelectMode MultiSelectMode { get; set; }
        public DefaultBoolean ShowCheckBoxSelectorInColumnHeader { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean ShowCheckBoxSelectorInGroupRow { get; set; } = DefaultBoolean.Default;
        public bool UseIndicatorForSelection { get; set; } = true;
    }

    public class RowCellClickEventArgs : MouseEventArgs
    {
        public RowCellClickEventArgs(MouseEventArgs e, int rowHandle, GridColumn column, object cellValue)
            : base(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        {
            RowHandle = rowHandle; Column = column; CellValue = cellValue;
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object CellValue { get; }
        public bool Handled { get; set; }
    }

    public class InitNewRowEventArgs : EventArgs
    {
        public InitNewRowEventArgs(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; }
    }

    public class RowStyleEventArgs : EventArgs
    {
        public RowStyleEventArgs(int rowHandle, AppearanceObject appearance) { RowHandle = rowHandle; Appearance = appearance; }
        public int RowHandle { get; }
        public AppearanceObject Appearance { get; }
        public bool HighPriority { get; set; }
    }

    public class RowCellStyleEventArgs : EventArgs
    {
        public RowCellStyleEventArgs(int rowHandle, GridColumn column, AppearanceObject appearance)
        {
            RowHandle = rowHandle; Column = column; Appearance = appearance;
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public AppearanceObject Appearance { get; }
        public object CellValue { get; internal set; }
    }

    public class CustomRowCellEditEventArgs : EventArgs
    {
        public CustomRowCellEditEventArgs(int rowHandle, GridColumn column, DevExpress.XtraEditors.Repository.RepositoryItem item)
        {
            RowHandle = rowHandle; Column = column; RepositoryItem = item;
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public DevExpress.XtraEditors.Repository.RepositoryItem RepositoryItem { get; set; }
    }

    public class GridView : ColumnView
    {
        public GridView() { }
        public GridView(GridControl gridControl) { GridControl = gridControl; }

        GridViewAppearances appearance;
        GridViewPrintAppearances appearancePrint;
        public GridViewAppearances Appearance => appearance ?? (appearance = CreateAppearances());
        public GridViewPrintAppearances AppearancePrint => appearancePrint ?? (appearancePrint = CreatePrintAppearances());
        protected virtual GridViewAppearances CreateAppearances() => new GridViewAppearances();
        protected virtual GridViewPrintAppearances CreatePrintAppearances() => new GridViewPrintAppearances();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
        public GridOptionsDetail OptionsDetail { get; } = new GridOptionsDetail();
        public GridOptionsFilter OptionsFilter { get; } = new GridOptionsFilter();
        public GridOptionsMenu OptionsMenu { get; } = new GridOptionsMenu();
        public GridOptionsNavigation OptionsNavigation { get; } = new GridOptionsNavigation();
        public GridOptionsPrint OptionsPrint { get; } = new GridOptionsPrint();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridGroupSummaryItemCollection GroupSummary { get; } = new GridGroupSummaryItemCollection();

        internal override ColumnViewOptionsBehavior OptionsBehaviorBase => OptionsBehavior;
        internal override bool OptionsSelectionMultiSelect => OptionsSelection.MultiSelect;

        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public int FixedLineWidth { get; set; } = 2;
        public string GroupFormat { get; set; } = "";
        public string GroupPanelText { get; set; } = "";
        public GroupFooterShowMode GroupFooterShowMode { get; set; }
        public DevExpress.XtraTab.TabHeaderLocation DetailTabHeaderLocation { get; set; }
        public int RowHeight { get; set; } = -1;
        public int ColumnPanelRowHeight { get; set; } = -1;
        public int FooterPanelHeight { get; set; } = -1;
        public Rectangle CustomizationFormBounds { get; set; }
        public int GroupCount { get => Columns.Count(c => c.GroupIndex >= 0); set { } }

        public event EventHandler<RowCellClickEventArgs> RowCellClick;
        public event EventHandler<RowStyleEventArgs> RowStyle;
        public event EventHandler<RowCellStyleEventArgs> RowCellStyle;
        public event EventHandler<CustomRowCellEditEventArgs> CustomRowCellEdit;
        public event EventHandler<DevExpress.Data.CustomSummaryEventArgs> CustomSummaryCalculate;

        /// <summary>Custom summary: CustomSummaryCalculate is raised to start, once per row, and to finish.</summary>
        internal object CalculateCustomSummary(GridSummaryItem item)
        {
            if (CustomSummaryCalculate == null) return null;
            object total = null;
            DevExpress.Data.CustomSummaryEventArgs Raise(int h, DevExpress.Data.CustomSummaryProcess step)
            {
                var e = new DevExpress.Data.CustomSummaryEventArgs(h, true, item, step, h >= 0 ? GetRowCellValue(h, item.FieldName) : null,
                    f => h >= 0 ? GetRowCellValue(h, f) : null) { TotalValue = total };
                CustomSummaryCalculate(this, e);
                return e;
            }
            total = Raise(GridControl.InvalidRowHandle, DevExpress.Data.CustomSummaryProcess.Start).TotalValue;
            for (int h = 0; h < DataRowCount; h++) total = Raise(h, DevExpress.Data.CustomSummaryProcess.Calculate).TotalValue;
            return Raise(GridControl.InvalidRowHandle, DevExpress.Data.CustomSummaryProcess.Finalize).TotalValue;
        }

        /// <summary>The footer line: each visible column's summaries over the rows shown.</summary>
        internal string FooterText()
        {
            if (!OptionsView.ShowFooter) return null;
            var parts = VisibleColumns.SelectMany(c => c.Summary.Select(i => c.Caption + ": " + i.GetDisplayText(this))).ToList();
            return parts.Count == 0 ? null : string.Join("    ", parts);
        }

        internal void RaiseRowCellClick(RowCellClickEventArgs e) => RowCellClick?.Invoke(this, e);

        /// <summary>Asks CustomRowCellEdit which editor a cell uses (its ReadOnly stops editing).</summary>
        internal DevExpress.XtraEditors.Repository.RepositoryItem GetCellEditor(int rowHandle, GridColumn column)
        {
            // A column with no editor of its own has its type's default one, as in the grid it stands in for (handlers set its ReadOnly).
            var e = new CustomRowCellEditEventArgs(rowHandle, column, column.ColumnEdit ?? new DevExpress.XtraEditors.Repository.RepositoryItem());
            CustomRowCellEdit?.Invoke(this, e);
            return e.RepositoryItem;
        }

        internal override void StyleCell(int rowHandle, GridColumn column, DataGridViewCellStyle style)
        {
            if (OptionsView.EnableAppearanceEvenRow && rowHandle % 2 == 1) Apply(Appearance.EvenRow, style);
            if (OptionsView.EnableAppearanceOddRow && rowHandle % 2 == 0) Apply(Appearance.OddRow, style);
            if (RowStyle != null)
            {
                var a = new AppearanceObject();
                RowStyle(this, new RowStyleEventArgs(rowHandle, a));
                Apply(a, style);
            }
            base.StyleCell(rowHandle, column, style);
            if (RowCellStyle != null)
            {
                var a = new AppearanceObject();
                RowCellStyle(this, new RowCellStyleEventArgs(rowHandle, column, a) { CellValue = GetRowCellValue(rowHandle, column) });
                Apply(a, style);
            }
        }

        public void BestFitColumns() => GridControl?.Display.BestFit(null);
        /// <summary>Computes the columns' total summaries now (a custom one raises CustomSummaryCalculate).</summary>
        public void UpdateTotalSummary() { foreach (var c in Columns) foreach (var i in c.Summary) i.Calculate(this); }
        public void ClearGrouping()
        {
            BeginSort();
            foreach (var c in Columns) c.GroupIndex = -1;
            EndSort();
        }
        /// <summary>
        /// ExpandAllGroups, CollapseAllGroups, ShowCustomization and HideCustomization have empty
        /// bodies in this stub, so calling them changes nothing. In DevExpress they expand or
        /// collapse every group row and open or close the column customization form.
        /// </summary>
        public void ExpandAllGroups() { }
        public void CollapseAllGroups() { }
        public void ShowCustomization() { }
        public void HideCustomization() { }
    }
}
