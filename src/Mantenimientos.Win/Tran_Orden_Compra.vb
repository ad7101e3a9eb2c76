' Declares the designer half of a DevExpress XtraForm: its cleanup override, the fields for grid
' columns, bands, bar buttons and in-place editor items, and a few private state fields. Two grid
' layouts appear. The banded columns and GridBand fields suit a banded view, while GridControl1,
' GridView1 and the GridColumn fields form a plain grid. Every control field is Friend WithEvents,
' so other parts of this partial class can attach handlers with Handles clauses, and reassigning a
' field moves those handlers to the new object. Dispose releases the designer container first and
' then the base form.
Imports System.ComponentModel
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Orden_Compra
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, not during finalization, so
        ' managed components are released only on that path. The components field is Nothing until
        ' something assigns it, which is why it is checked before use.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the form and its child controls are still released; skipping
        ' it would leave the base form's own resources undisposed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Banded grid columns show only when placed in a GridBand of a banded view. They are typed for
    ''' that view rather than for the plain GridView1.
    ''' </summary>
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ColObsAtendido As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMesGasto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' GridView1 is a plain grid view, and the GridColumn fields declared alongside it match that
    ''' type, unlike the banded columns.
    ''' </summary>
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an in-place editor that grid cells share, not a standalone control.
    ''' cbUM is a lookup editor of that kind, as are the repository check edits.
    ''' </summary>
    Friend WithEvents cbUM As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRecuperar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Unlike the repository check edits, chkFiltrarAnulados is a standalone CheckEdit control
    ''' placed on the form itself.
    ''' </summary>
    Friend WithEvents chkFiltrarAnulados As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnClonar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' btnOpciones is a BarSubItem, a drop-down entry in the bar that can hold other bar items.
    ''' </summary>
    Friend WithEvents btnOpciones As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnPorcentajeAvance As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkSinInterface As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents idpersona As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Grid bands group banded columns under shared headers, so a banded column outside any band is
    ''' not displayed.
    ''' </summary>
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents btnClonarComplementaria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colflag_complementaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkComplementaria As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnEdicionRapidaOC As DevExpress.XtraBars.BarLargeButtonItem

#Region "|StarBoard|"

    ''' <summary>
    ''' These private state fields start at their type defaults: the Dates at 1/1/0001, Msje_Error
    ''' as Nothing, the Booleans False and _idimportacion 0. Any code reading them must expect these
    ''' values until they are set.
    ''' </summary>
    Private fechaIni As Date
    Private fechaFin As Date
    Private Msje_Error As String
    Private _filtrar_usuario As Boolean
    Private _idimportacion As Integer
    Private _mini As Boolean
#End Region

End Class
