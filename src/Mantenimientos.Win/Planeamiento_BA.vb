' Declares the controls and state of a DevExpress form: banded grid columns grouped under named
' grid bands, in-place grid editors kept as repository items, large toolbar buttons, and a handful
' of private and public fields. Only declarations appear here, with no logic. Every field starts
' empty, and the WithEvents fields start as Nothing until objects are assigned to them. Any code
' holding the form instance can set the public auto-properties. The private fields live as long as
' the form instance.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Planeamiento_BA
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field starts as Nothing, and a Handles clause binds to whatever object the
    ''' field currently holds. Assigning a different column to one of these fields therefore moves
    ''' any such handlers from the old object to the new one. Friend scope lets other code in the
    ''' same assembly reach the columns directly.
    ''' </summary>
    Friend WithEvents GridColumn89 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn90 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn91 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn92 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn93 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn94 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn95 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn96 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn97 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn98 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn99 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn100 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn101 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Repository items describe in-place editors rather than being controls themselves, and the
    ''' grid builds the actual editor when a cell is edited. One repository item may be assigned to
    ''' several columns, so changing its settings affects every column that uses it.
    ''' </summary>
    Friend WithEvents cbMesActivacion As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemBreadCrumbEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemBreadCrumbEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cbTallas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents txtCurva As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' BarLargeButtonItem objects are toolbar buttons whose clicks arrive through the ItemClick
    ''' event, which the WithEvents declaration exposes to Handles clauses.
    ''' </summary>
    Friend WithEvents btnMarcar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCambiarFase As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkOk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnRetornarFase As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnClonar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents idplan_ba As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' GridBand objects group banded columns under a shared header, and bands can contain child
    ''' bands. The header layout shown to the user depends on which band each column and sub-band is
    ''' attached to, not on the order of these declarations.
    ''' </summary>
    Friend WithEvents gbProducto As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbNroApi As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbPlan As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbNegociado As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbAjustado As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbPrveedor As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbCalculados As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbCantidadCurva As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbCantCurvaCluster As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbCantCurvaTRadicional As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbCantCurvaTXD As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbDistribucion As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbDistrCluster As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbDistrTradicional As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbDistrTXD As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbUnidades As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbUnidCluster As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbUnidTradicional As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbUnidTxD As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbUnidTotales As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbActivacion As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbActivaBoutique As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbActivaTXD As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbFechas As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbReal As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gbAlmacen As DevExpress.XtraGrid.Views.BandedGrid.GridBand

    ''' <summary>
    ''' Dim at class level is Private, so this message text is reachable only inside the form; it is
    ''' Nothing until assigned.
    ''' </summary>
    Dim msg_error As String

    ''' <summary>
    ''' These auto-implemented properties have no initializers, so the String ones start as Nothing
    ''' and NroFase and IdPlan start at 0. Code reading them must allow for a caller that never set
    ''' them. Several flag-like values are held as text rather than Boolean.
    ''' </summary>
    Public Property esImportacionDesdeExcel As String
    Public Property codigo_marca As String
    Public Property marca As String
    Public Property EsEdicion As String
    Public Property tipoEdicion As String
    Public Property tipoEdicionBrandManager As String
    Public Property NroFase As Integer
    Public Property IdPlan As Integer
    Public Property Roles As String
    Public Property idEliminadas As String

    ''' <summary>
    ''' Like msg_error, these three private strings persist for the form's lifetime and start as
    ''' Nothing; nothing in these declarations resets them.
    ''' </summary>
    Dim cambioMes As String
    Dim cambioFechaTienda As String
    Dim updCurva As String

End Class
