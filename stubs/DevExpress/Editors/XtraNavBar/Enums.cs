// Stand-in for the DevExpress XtraNavBar enumerations: the values the callers of 006 name.
namespace DevExpress.XtraNavBar
{
    public enum NavBarGroupStyle { SmallIconsText }
}

