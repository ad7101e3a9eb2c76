' Defines a product edit form as a DevExpress XtraForm and holds its designer-declared controls
' alongside form-level state. That state includes Producto_BE entities, lookup DataTables and a
' Caracteristicas_BL instance. Grids such as gcTallas/gvTallas and gcHijos/gvHijos pair a
' GridControl with its GridView, and UC_Buscador_Nuevo controls serve as search fields. All of
' this state lives per form instance and is released through the Dispose override.
Imports System.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports Notificaciones.Notificador
Imports Notificaciones.NE_Cola
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoEdit_PT_Welribex
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first, since each WithEvents field below holds Nothing until it
    ''' is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container may be Nothing when no designer component needed it, so it is
        ' checked before disposal. When disposing is False the call comes from finalization, and
        ' managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base XtraForm cleanup runs in both cases and runs last, after this class's own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses bind to them, and assigning a new object
    ''' to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTallas As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents cboColores As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents gcTallas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTallas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These are repository editors, so one check-box definition can be reused by every cell of the
    ''' columns that use it.
    ''' </summary>
    Friend WithEvents chkOKColores As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkOKTallas As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cboTemporada As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTejido As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboHecho As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProveedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcHijos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHijos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProducto As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodDiseno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Dim at class level makes these Private, and New creates fresh entities each time the form is
    ''' constructed.
    ''' </summary>
    Dim BE As New Producto_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim BECaracteristicas As New Producto_BE.CaracteristicasBE
    ''' <summary>
    ''' Integer fields start at 0 until assigned.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer

    ''' <summary>
    ''' These tables are created with no columns or rows, so code that reads them must fill their
    ''' schema first.
    ''' </summary>
    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable
    Dim TBCaracteristicas As New DataTable
    Dim TBColores As New DataTable
    Dim TBTallas As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBCodigos As New DataTable

    Dim BLCaracteristicas As New Caracteristicas_BL

    ''' <summary>
    ''' String fields start as Nothing rather than an empty string, so comparisons should allow for
    ''' Nothing.
    ''' </summary>
    Dim codigo_generico As String
    Dim _Id_Registro As String
    Dim _idclonar As String
    Dim _codigo_padre As String
End Class
