// Stand-in for the DevExpress card and layout views (DevExpress.XtraGrid.Views.Card / .Layout): column views
// shown here as a plain table of their records. Only the members the callers of 006 use.
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Views.Card
{
    public class CardViewAppearances
    {
        public AppearanceObject CardCaption { get; } = new AppearanceObject();
        public AppearanceObject EmptySpace { get; } = new AppearanceObject();
        public AppearanceObject FieldCaption { get; } = new AppearanceObject();
        public AppearanceObject FieldValue { get; } = new AppearanceObject();
        public AppearanceObject FilterCloseButton { get; } = new AppearanceObject();
        public AppearanceObject FilterPanel { get; } = new AppearanceObject();
        public AppearanceObject FocusedCardCaption { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionCardCaption { get; } = new AppearanceObject();
        public AppearanceObject SelectedCardCaption { get; } = new AppearanceObject();
        public AppearanceObject SeparatorLine { get; } = new AppearanceObject();
    }

    public class CardOptionsBehavior : ColumnViewOptionsBehavior { }

    public class CardOptionsView
    {
        public bool ShowCardCaption { get; set; } = true;
        public bool ShowCardExpandButton { get; set; } = true;
        public bool ShowFieldCaptions { get; set; } = true;
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ShowLines { get; set; } = true;
        public bool ShowQuickCustomizeButton { get; set; } = true;
    }

    public class CardOptionsPrint { public bool PrintFilterInfo { get; set; } }

    public class CardOptionsSelection { public bool MultiSelect { get; set; } }

    public class CardView : ColumnView
    {
        public CardView() { }
        public CardView(GridControl gridControl) { GridControl = gridControl; }
        public CardViewAppearances Appearance { get; } = new CardViewAppearances();
        public CardOptionsBehavior OptionsBehavior { get; } = new CardOptionsBehavior();
        public CardOptionsView OptionsView { get; } = new CardOptionsView();
        public CardOptionsPrint OptionsPrint { get; } = new CardOptionsPrint();
        public CardOptionsSelection OptionsSelection { get; } = new CardOptionsSelection();
        internal override ColumnViewOptionsBehavior OptionsBehaviorBase => OptionsBehavior;
        internal override bool OptionsSelectionMultiSelect => OptionsSelection.MultiSelect;
        public int DetailHeight { get; set; } = 350;
        public int FocusedCardTopFieldIndex { get; set; }
        public string CardCaptionFormat { get; set; } = "";
        public int CardInterval { get; set; } = 10;
        public int CardWidth { get; set; } = 200;
        public int MaximumCardColumns { get; set; } = -1;
        public int MaximumCardRows { get; set; } = -1;
    }
}
