' Defines a DevExpress form that holds the fields for purchase-order products: grid columns,
' several empty DataTables, a Kardex_BE and a Compra_Orden_BE entity, flags, filter strings, and a
' settable TBCC table. The constructor builds the controls, Dispose releases the designer
' container before the base cleanup, and the exit button closes the form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports Utilitarios.ClaseEnumeraciones

Imports System
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes


Imports System.Math
Imports Reportes.Win.clases
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductosOC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any handler or
    ''' caller touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer created no container-held components, so the
        ' check avoids a null call; on finalizer calls (disposing False) only the base cleanup
        ' runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colporcentaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidtipo_costeo_importacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Each table is created empty with the form, so these fields start non-Nothing and with no
    ''' columns.
    ''' </summary>
    Private TBOC As New DataTable
    Private TBDet As New DataTable
    Private TBPresentaciones As New DataTable
    Private TB_OC As New DataTable
    Private TBHistorico As New DataTable
    Private TBHistoricoDet As New DataTable
    Private TBProductosPendientes As New DataTable
    Private TBExcel As New DataTable

    Private BE As New TelviZo.BusinessEntities.Kardex_BE
    Private BE_OC As New TelviZo.BusinessEntities.Compra_Orden_BE

    Private editor As Boolean
    Private msg_error_productos As String
    Private filtro_historico As String
    Private filtro_general As String
    ''' <summary>
    ''' This flag starts True, unlike editor, which defaults to False.
    ''' </summary>
    Private SW_MarcaDescarca As Boolean = True
    Private _TBCC As DataTable
    ''' <summary>
    ''' IdModulo defaults to 0 until a caller assigns it.
    ''' </summary>
    Property IdModulo As Integer = 0

    Private _Filas As DataRow()
    Private _IdRegistro As Integer

    Private _idAlmacen As Integer

    ''' <summary>
    ''' Plain pass-through to _TBCC with no copy or check, so it returns Nothing until a caller sets
    ''' it.
    ''' </summary>
    Public Property TBCC As DataTable
        Get
            Return _TBCC
        End Get
        Set(value As DataTable)
            _TBCC = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
