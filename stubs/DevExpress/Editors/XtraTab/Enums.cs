// Stand-in for the DevExpress XtraTab enumerations: the values the callers of 006 name.
namespace DevExpress.XtraTab
{
    public enum ClosePageButtonShowMode { Default }
    public enum TabButtons { Default, None }
    public enum TabButtonShowMode { Default }
    public enum TabHeaderLocation { Default, Bottom, Left, Right, Top }
    public enum TabOrientation { Default }
    public enum TabPageImagePosition { Default, Near }
}

