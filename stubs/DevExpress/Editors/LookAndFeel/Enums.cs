// Stand-in for the DevExpress LookAndFeel enumerations: the values the callers of 006 name.
namespace DevExpress.LookAndFeel
{
    public enum LookAndFeelStyle { Skin, Flat, Office2003, WindowsXP }
}

