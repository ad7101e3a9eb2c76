' Declares the controls and form-level state of a DevExpress form, whose designer half disposes
' the component container and whose constructor builds the controls by calling
' InitializeComponent. A plain grid with its view, a banded view grouped under three band fields,
' and a BackgroundWorker are declared here. Data tables, a date range, a warehouse id and a branch
' entity are instance fields, created with the form and shared by the code in the class that fills
' or reads them.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraBars.Alerter
Imports System.Threading.Thread
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class consignaciones
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposes the container only on the Dispose() path, where disposing is True; on the
        ' finalizer path managed objects must not be touched, and components stays Nothing if the
        ' designer added nothing to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, after the container, so the form releases its own resources
        ' whichever way it is disposed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields stay Nothing until InitializeComponent assigns them, and WithEvents lets
    ''' handlers in the class attach with Handles clauses.
    ''' </summary>
    Friend WithEvents gcDevoluciones As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDevoluciones As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' DoWork runs off the UI thread, so its handler must not touch these grid controls directly.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' In a banded view, columns are laid out under the GridBand that holds them, so the three
    ''' bands split the sales columns into headed groups.
    ''' </summary>
    Friend WithEvents bgVentas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Soles As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

    ''' <summary>
    ''' Created with the form, so it is never Nothing, but it has no columns or rows until code
    ''' fills it.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Both dates hold Date.MinValue until they are assigned.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    Private Msje_Error As String
    ''' <summary>
    ''' Holds 0 until it is set.
    ''' </summary>
    Dim IdAlmacen As Integer
    Dim BESucursal As New Sucursal_BE
    Dim error_detalle As String

    Dim TBDevoluciones As New DataTable
    Dim TBGuias As New DataTable
    Dim TBVentas As New DataTable

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because it creates and wires
    ''' every control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
