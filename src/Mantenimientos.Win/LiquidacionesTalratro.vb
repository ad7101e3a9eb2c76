' Declares part of a DevExpress form: its disposal routine, grid columns, bar buttons and a check
' box, plus form-level state held in data tables, a filter string, a voucher entity, an id and a
' flag. The constructor builds the controls through InitializeComponent. Every field declared here
' belongs to one form instance and lives as long as that form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.Win.Zoom
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports TelviZo.Win.SeleccionarSerie
Imports Notificaciones
Imports TelviZo.Win.AsignaSerie
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LiquidacionesTalratro
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a real Dispose call (disposing True) releases the component container. During
        ' finalization, managed objects are left alone, and the Nothing check covers a form that
        ' never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed last, after the container, whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets these members be bound to event handlers through Handles clauses.
    ''' </summary>
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColFormaPago2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCobranza As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnMovimientos As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents chkCancelados As DevExpress.XtraEditors.CheckEdit

    Private _codigo_documento As String
    Private _titulo As String

    ''' <summary>
    ''' Each table is created along with the form, so it is never Nothing and starts with no columns
    ''' or rows until filled.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TBCobranza As New DataTable
    Dim filtro As String
    Dim BEVou As New Voucher_BE
    ''' <summary>
    ''' Holds 0 until a value is assigned.
    ''' </summary>
    Dim _idvoucher As Integer

    ''' <summary>
    ''' Starts False for every new form instance.
    ''' </summary>
    Dim cobranzaSW As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
