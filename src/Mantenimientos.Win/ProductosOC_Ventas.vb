' Declares part of a DevExpress form as a partial class: its grid columns, bar buttons, repository
' editors, search controls and background workers, plus the DataTables and business-entity objects
' it keeps as state. The Friend WithEvents fields let any part of this partial class attach
' handlers to these controls with Handles clauses. Dispose frees the designer component container
' before the base form releases its own resources, and the constructor runs InitializeComponent
' when the form is built.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductosOC_Ventas
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing the container only when disposing is True keeps managed components from being
        ' touched during finalization, and the Nothing check covers a form that never created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last, so contained components are released before the form itself;
        ' leaving it out would keep the form's window resources alive.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ColCodigoBarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colBotellasOC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAtendidoBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorRecepcionarBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecepcionarBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cboProyecto As UC_Buscador_Nuevo
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblProyecto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoEstado2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnMarca As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProveedoresHistoricos As UC_Buscador_Nuevo

    ''' <summary>
    ''' These tables are created by field initializers, which run before the constructor body, so
    ''' each starts empty rather than Nothing and can be filled or bound without a null check.
    ''' </summary>
    Private TBOC As New DataTable
    Private TBDet As New DataTable
    Private TBPresentaciones As New DataTable
    Private TB_OC As New DataTable
    Private TBHistorico As New DataTable
    Private TBHistoricoDet As New DataTable
    Private TBProductosPendientes As New DataTable
    Private BE As New Kardex_BE

    Private BE_OC As New Compra_Orden_BE

    Dim editor As Boolean
    Dim msg_error_productos As String
    Dim filtro_historico As String
    ''' <summary>
    ''' Only this flag has an explicit start value, True; the other Boolean and String fields start
    ''' as False and Nothing.
    ''' </summary>
    Dim SW_MarcaDescarca As Boolean = True

    ''' <summary>
    ''' _Filas starts as Nothing, and both integer fields start at 0 until assigned.
    ''' </summary>
    Private _Filas As DataRow()
    Private _idPersona As Integer
    Private _IdRegistro As Integer

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
