' Declares the designer-side half of an XtraForm: grid columns, two large bar buttons, and
' form-level fields for two DataTables, an error message, two filter strings and a date range. The
' constructor runs InitializeComponent, and Dispose releases the designer's component container
' before the base form cleans up.
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Windows.Forms
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Imports Utilitarios.Win.Util

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Requerimiento_Kardex_TRF
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not from the finalizer path. The
        ' container stays Nothing when the designer placed no components, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed whichever branch runs, so its own controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets procedures elsewhere in the class use Handles clauses on these columns and
    ''' buttons. Each field is Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodEstado_H As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProyecto_P As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProyecto_H As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRetornar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCerrar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents idlocal_origen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idlocal_destino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idalmacen_origen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idalmacen_destino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idinterface As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idtipo_reposicion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idpersona_cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents usuario_creacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents obs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents local_destino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tipotransferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Both tables are created when the instance is built, so they are never Nothing, though they
    ''' start with no columns or rows.
    ''' </summary>
    Dim TB_Pendiente As New DataTable
    Dim TB_Historico As New DataTable
    Dim Msje_Error As String
    Dim Filtro_Pendiente As String
    Dim Filtro_Historico As String
    ''' <summary>
    ''' Until assigned, both dates hold Date.MinValue and the strings above hold Nothing.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
