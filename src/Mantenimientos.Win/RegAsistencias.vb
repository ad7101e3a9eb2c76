' Declares the designer-managed half of an XtraForm, with the form's working fields, its
' constructor, its Dispose override and the controls it holds as Friend WithEvents fields. The
' constructor calls InitializeComponent, and the control fields are in use from then on. Three
' DataTables and paired name and Int32 id fields make up the state that the form's methods share.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.C_Compartido
Imports TelviZo.Componentes
Imports DevExpress.Utils
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RegAsistencias
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' TB, TB1 and TB2 are each created empty along with the form instance, so code can bind them
    ''' or add columns and rows without first checking for Nothing.
    ''' </summary>
    Dim TB As DataTable = New DataTable
    Dim TB1 As DataTable = New DataTable
    Dim TB2 As DataTable = New DataTable
    ''' <summary>
    ''' Msje_Error holds Nothing, not an empty string, until something assigns it.
    ''' </summary>
    Dim Msje_Error As String
    Dim Sucursal As String
    ''' <summary>
    ''' IdSucursal and IdReloj are Int32 fields that hold 0 until assigned, so a stored 0 looks the
    ''' same as an id that was never set.
    ''' </summary>
    Dim IdSucursal As Int32
    Dim Reloj As String
    Dim IdReloj As Int32

    ''' <summary>
    ''' Any setup added here belongs after InitializeComponent, because the WithEvents control
    ''' fields are not set up before that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created no container, and the check avoids a
        ' NullReferenceException. Managed cleanup runs only when disposing is True, not on the
        ' finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whatever disposing is, so the base form still releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, handlers with a Handles clause attach to them
    ''' automatically, and assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PivotGridField10 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' In DevExpress, the GridControl hosts the GridView, and the view supplies the columns and row
    ''' behaviour.
    ''' </summary>
    Friend WithEvents gcTardanzas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTardanzas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' btnEliminar is a BarLargeButtonItem, so its clicks arrive through ItemClick rather than
    ''' through a control's Click event.
    ''' </summary>
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PivotGridField11 As DevExpress.XtraPivotGrid.PivotGridField

End Class
