' Designer-side part of a DevExpress form class that declares the form's grid columns and bar
' buttons and the private state it holds. It also holds a cleanup routine for the component
' container. The constructor builds the controls first, so every declared control exists before
' the form is used.
Imports System.ComponentModel
Imports System.Data
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReposicionesTransferenciasSuministros
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The flag is true only for an explicit Dispose call, so finalizer cleanup skips managed
        ' components; the container can be Nothing when no component needed one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs on both paths, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these columns and buttons.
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
    ''' Both tables are created with the form, so they are never Nothing but start with no columns
    ''' or rows.
    ''' </summary>
    Private TB As New DataTable
    Private TBTemp As New DataTable
    ''' <summary>
    ''' Until assigned, both dates hold Date.MinValue.
    ''' </summary>
    Private fechaIni As Date
    Private fechaFin As Date
    Private Msje_Error As String
    Private BESucursal As New Sucursal_BE
    ''' <summary>
    ''' Defaults are 0 for the integers and False for the flag.
    ''' </summary>
    Private IdAlmacen As Integer
    Private _botonOC As Boolean
    Private _idmodulo As Integer
    '============ Devol Kardex ======
    Private BE As New Kardex_BE
    Private BEMovimiento As New Almacen_Movimiento_BE

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls are created and wired.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
