' Designer-side part of a DevExpress form that holds a production entity, a production logic
' object and five empty DataTables as per-instance fields, releases designer components on
' disposal, and exposes grid columns and a lookup editor as event-bound fields.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GastosFabricacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Field initializers run before the body of New, so these objects exist before
    ''' InitializeComponent is called.
    ''' </summary>
    Dim BE As New Produccion_BE
    Dim TB As New DataTable
    Dim TBDocConsumos As New DataTable
    Dim TBDetalleConsumo As New DataTable
    Dim TBServicios As New DataTable
    Dim TBDet As New DataTable
    Dim BL As New Produccion_BL
    Dim msg_error As String
    Dim _id As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True and a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class bind to these columns.
    ''' </summary>
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn

End Class
