// Stand-in for the DevExpress Utils enumerations: the values the callers of 006 name.
namespace DevExpress.Utils
{
    public enum DefaultBoolean { True, False, Default }
    public enum EditorShowMode { Default, MouseUp, MouseDownFocused, MouseDown, Click }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum GroupElementLocation { Default }
    public enum HKeyPrefix { Default, None, Hide, Show }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum Locations { Default, Right }
    public enum ToolTipIconType { None, WindLogo, Information, WinLogo, WindowsLogo }
    public enum Trimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum WordWrap { Default, Wrap, NoWrap }
}

namespace DevExpress.Utils.Drawing
{
    /// <summary>
    /// Holds only Default here, unlike the library's enum, which names further animation modes.
    /// </summary>
    public enum ProgressAnimationMode { Default }
}

