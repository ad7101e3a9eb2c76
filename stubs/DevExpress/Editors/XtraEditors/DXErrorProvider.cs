// Stand-in for DevExpress.XtraEditors.DXErrorProvider: validation rules set per control; Validate checks them
// and shows the error text beside each failing control with a WinForms ErrorProvider.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.XtraEditors.DXErrorProvider
{
    public abstract class ValidationRuleBase
    {
        public string ErrorText { get; set; } = "";
        public ErrorType ErrorType { get; set; }
        public abstract bool Validate(Control control, object value);
    }

    public class ConditionValidationRule : ValidationRuleBase
    {
        public ConditionValidationRule() { }
        public ConditionValidationRule(ConditionOperator op, object value1) { ConditionOperator = op; Value1 = value1; }
        public ConditionOperator ConditionOperator { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }

        internal static bool IsBlank(object v) => v == null || v is DBNull || v is string s && s.Trim().Length == 0;

        internal static int Compare(object a, object b)
        {
            if (IsBlank(a)) return IsBlank(b) ? 0 : -1;
            if (IsBlank(b)) return 1;
            try { return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b)); }
            catch (Exception)
            {
                if (a is DateTime da && b is DateTime db) return da.CompareTo(db);
                return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase);
            }
        }

        public override bool Validate(Control control, object value)
        {
            switch (ConditionOperator)
            {
                case ConditionOperator.IsNotBlank: return !IsBlank(value);
                case ConditionOperator.IsBlank: return IsBlank(value);
                case ConditionOperator.Equals: return Compare(value, Value1) == 0;
                case ConditionOperator.NotEquals: return Compare(value, Value1) != 0;
                case ConditionOperator.Greater: return Compare(value, Value1) > 0;
                case ConditionOperator.GreaterOrEqual: return Compare(value, Value1) >= 0;
                case ConditionOperator.Less: return Compare(value, Value1) < 0;
                case ConditionOperator.LessOrEqual: return Compare(value, Value1) <= 0;
                case ConditionOperator.Between: return Compare(value, Value1) >= 0 && Compare(value, Value2) <= 0;
                // NotBetween falls through to this default and passes every value in this stub. In
                // DevExpress it fails values that lie inside the Value1 to Value2 range.
                default: return true;
            }
        }
    }

    public class CompareAgainstControlValidationRule : ValidationRuleBase
    {
        public Control Control { get; set; }
        public CompareControlOperator CompareControlOperator { get; set; }

        public override bool Validate(Control control, object value)
        {
            object other = Control is BaseEdit b ? b.EditValue : Control?.Text;
            int c = ConditionValidationRule.Compare(value, other);
            switch (CompareControlOperator)
            {
                case CompareControlOperator.Equals: return c == 0;
                case CompareControlOperator.NotEquals: return c != 0;
                case CompareControlOperator.Greater: return c > 0;
                case CompareControlOperator.GreaterOrEqual: return c >= 0;
                case CompareControlOperator.Less: return c < 0;
                case CompareControlOperator.LessOrEqual: return c <= 0;
                default: return true;
            }
        }
    }

    public class DXValidationProvider : Component, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        readonly Dictionary<Control, ValidationRuleBase> rules = new Dictionary<Control, ValidationRuleBase>();
        readonly ErrorProvider provider = new ErrorProvider { BlinkStyle = ErrorBlinkStyle.NeverBlink };

        public DXValidationProvider() { }
        public DXValidationProvider(IContainer container) { container?.Add(this); }

        /// <summary>
        /// ValidationMode is stored but never read in this stub, so rules run only when Validate is
        /// called. In DevExpress, Auto mode validates a control as it loses focus.
        /// </summary>
        public ValidationMode ValidationMode { get; set; }

        public void SetValidationRule(Control control, ValidationRuleBase rule)
        {
            if (control == null) return;
            if (rule == null) { rules.Remove(control); provider.SetError(control, ""); return; }
            rules[control] = rule;
        }

        public void SetIconAlignment(Control control, ErrorIconAlignment alignment) => provider.SetIconAlignment(control, alignment);

        static object ValueOf(Control c) => c is BaseEdit b ? b.EditValue : c.Text;

        /// <summary>Checks every rule; a failing control gets its error icon. True when all pass.</summary>
        public bool Validate()
        {
            bool all = true;
            foreach (var kv in rules)
                if (!Validate(kv.Key)) all = false;
            return all;
        }

        public bool Validate(Control control)
        {
            if (!rules.TryGetValue(control, out var rule)) return true;
            bool ok = rule.Validate(control, ValueOf(control));
            provider.SetError(control, ok ? "" : rule.ErrorText);
            return ok;
        }

        protected override void Dispose(bool disposing) { if (disposing) provider.Dispose(); base.Dispose(disposing); }
    }
}
