' Declares the fields and cleanup of a DevExpress form that shows grids of fabric replenishment
' and transfer records. The designer-created grid columns and bar buttons sit next to form-level
' DataTables, a date range and business-entity instances that the form's methods share. Dispose
' releases the designer's component container before the base form cleans up.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReposicionesTransferenciasTelas
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a call from Dispose (disposing True) releases the container, and only if the
        ' designer created one; finalizer calls skip managed cleanup.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path so the base form always releases its own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these columns and buttons.
    ''' </summary>
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportaDetalle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ColCodigoEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NroRequerimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Secuencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NroTRFReferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDevoluciom As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cmdDevolucion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVerREQ As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnReatender As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Each form instance owns these three tables, and they start empty.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBTemp As New DataTable
    Dim TBDevolucion As New DataTable
    ''' <summary>
    ''' Both dates hold Date's default value until code assigns them.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim Msje_Error As String
    Dim BESucursal As New Sucursal_BE
    Dim IdAlmacen As Integer
    Dim _botonOC As Boolean
    Dim _idmodulo As Integer
    Dim BE As New Kardex_BE
    Dim BEMovimiento As New Almacen_Movimiento_BE

    ''' <summary>
    ''' Field initializers have already run here, so the tables and entities exist before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
