// Stand-in for the DevExpress XtraWizard enumerations: the values the callers of 006 name.
namespace DevExpress.XtraWizard
{
    public enum WizardStyle { WizardAero }
}

