' Declares part of a DevExpress form: the constructor builds the controls through
' InitializeComponent, Dispose releases the component container before the base form, and fields
' hold grid columns, toolbar buttons, five DataTables, two filter strings, an error message and a
' date range. Each DataTable is created along with the form instance, so it starts empty, never
' Nothing.
Imports TelviZo.BusinessEntities
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SolicitudesRecepcion
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only when disposing is True; a finalizer call (False) goes
        ' straight to the base class.
        If disposing Then
            ' The check skips disposal when no container was assigned.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in both cases, after the container, so the form itself is released
        ' last.
        MyBase.Dispose(disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these columns and buttons through Handles clauses.
    ''' </summary>
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCancelaItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSolicitud As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
#End Region

    ''' <summary>
    ''' Pending and historic rows are kept in separate tables, each paired with its own filter
    ''' string below.
    ''' </summary>
    Dim TB_Pendiente As New DataTable
    Dim TB_Historico As New DataTable
    Dim TBDetalle As New DataTable
    Dim tb_um As New DataTable
    Dim tb_estados As New DataTable
    Dim Msje_Error As String

    Dim Filtro_Pendiente As String
    Dim Filtro_Historico As String

    ''' <summary>
    ''' Both dates hold Date.MinValue until assigned.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
End Class
