' Declares the AvanceMeta form's gauge parts, a tab page and a module id, which every other part
' of the partial class shares. The gauge fields repeat in five blocks of the same shape: one image
' indicator, six labels, then two range bar and arc scale pairs. No method here creates these
' objects. Each field stays Nothing until some part of the class assigns an instance, so code that
' reads them must run after that assignment.
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting


Imports SPM.Negocios
Imports SPM.Comun

Partial Public Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets Handles clauses in any part of this class bind to these fields. Assigning a
    ''' new instance to a field moves those handlers to the new object.
    ''' </summary>
    Private WithEvents ImageIndicatorComponent3 As DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent
    ''' <summary>
    ''' These six labels follow indicator 3 and belong to its block. Label numbers continue across
    ''' blocks in runs of six, so the block with indicator n holds labels 6n-4 to 6n+1; for example,
    ''' n = 3 gives 14 to 19.
    ''' </summary>
    Private WithEvents LabelComponent14 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent15 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent16 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent17 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent18 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent19 As DevExpress.XtraGauges.Win.Base.LabelComponent
    ''' <summary>
    ''' Range bars and scales are declared in pairs sharing a number (5 with 5, 6 with 6), two pairs
    ''' per gauge.
    ''' </summary>
    Private WithEvents ArcScaleRangeBarComponent5 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    ''' <summary>
    ''' Scale 5 completes the first pair. Range bar and scale numbers also run on across blocks, so
    ''' the block with indicator n holds pairs 2n-1 and 2n; for example, n = 3 gives pairs 5 and 6.
    ''' </summary>
    Private WithEvents ArcScaleComponent5 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleRangeBarComponent6 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent6 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    ''' <summary>
    ''' The second block starts here with indicator 4, labels 20 to 25 and pairs 7 and 8, which
    ''' matches both numbering formulas above.
    ''' </summary>
    Private WithEvents ImageIndicatorComponent4 As DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent
    Private WithEvents LabelComponent20 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent21 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent22 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent23 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent24 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent25 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents ArcScaleRangeBarComponent7 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent7 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleRangeBarComponent8 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent8 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    ''' <summary>
    ''' Third block: indicator 5, labels 26 to 31, pairs 9 and 10.
    ''' </summary>
    Private WithEvents ImageIndicatorComponent5 As DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent
    Private WithEvents LabelComponent26 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent27 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent28 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent29 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent30 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent31 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents ArcScaleRangeBarComponent9 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent9 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleRangeBarComponent10 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent10 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    ''' <summary>
    ''' Fourth block: indicator 6, labels 32 to 37, pairs 11 and 12.
    ''' </summary>
    Private WithEvents ImageIndicatorComponent6 As DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent
    Private WithEvents LabelComponent32 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent33 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent34 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent35 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent36 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent37 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents ArcScaleRangeBarComponent11 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent11 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleRangeBarComponent12 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent12 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    ''' <summary>
    ''' This tab page is Friend, unlike the Private gauge fields, so any code in the same assembly
    ''' can reach it through a form instance, not only code inside AvanceMeta. It sits between
    ''' blocks and is not one of the repeated parts.
    ''' </summary>
    Friend WithEvents TabPageKORDA As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Fifth block: indicator 7, labels 38 to 43, pairs 13 and 14. A further block in this pattern
    ''' would use indicator 8, labels 44 to 49 and pairs 15 and 16.
    ''' </summary>
    Private WithEvents ImageIndicatorComponent7 As DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent
    Private WithEvents LabelComponent38 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent39 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent40 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent41 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent42 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents LabelComponent43 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Private WithEvents ArcScaleRangeBarComponent13 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Private WithEvents ArcScaleComponent13 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleRangeBarComponent14 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    ''' <summary>
    ''' Last field of the final block. Because these fields are Private WithEvents, any Handles
    ''' clause bound to ArcScaleComponent14 must be written inside AvanceMeta itself.
    ''' </summary>
    Private WithEvents ArcScaleComponent14 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent

    ''' <summary>
    ''' Being an Integer, this holds 0 until the code that opens the window assigns the opening
    ''' module's id.
    ''' </summary>
    Public Property idmodulo As Integer

End Class
