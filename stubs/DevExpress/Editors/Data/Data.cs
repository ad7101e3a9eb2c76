// Stand-in for DevExpress.Data event arguments the callers handle (custom summaries, selection changes).
using System;
using System.ComponentModel;

namespace DevExpress.Data
{
    public enum CustomSummaryProcess { Start, Calculate, Finalize }

    /// <summary>Raised by a view for each row of a custom summary; the handler sets TotalValue.</summary>
    public class CustomSummaryEventArgs : EventArgs
    {
        readonly Func<string, object> getValue;

        public CustomSummaryEventArgs(int rowHandle, bool isTotalSummary, object item, CustomSummaryProcess process,
            object fieldValue, Func<string, object> getValue)
        {
            RowHandle = rowHandle; IsTotalSummary = isTotalSummary; Item = item;
            SummaryProcess = process; FieldValue = fieldValue; this.getValue = getValue;
        }

        public int RowHandle { get; }
        public bool IsTotalSummary { get; }
        /// <summary>The summary item (its FieldName tells which column).</summary>
        public object Item { get; }
        public CustomSummaryProcess SummaryProcess { get; }
        public object FieldValue { get; }
        public object TotalValue { get; set; }
        public object GetValue(string fieldName) => getValue?.Invoke(fieldName);
    }

    public delegate void CustomSummaryEventHandler(object sender, CustomSummaryEventArgs e);

    public class SelectionChangedEventArgs : EventArgs
    {
        public SelectionChangedEventArgs() : this(CollectionChangeAction.Refresh, int.MinValue) { }
        public SelectionChangedEventArgs(CollectionChangeAction action, int controllerRow) { Action = action; ControllerRow = controllerRow; }
        public CollectionChangeAction Action { get; }
        public int ControllerRow { get; }
    }

    public delegate void SelectionChangedEventHandler(object sender, SelectionChangedEventArgs e);
}
