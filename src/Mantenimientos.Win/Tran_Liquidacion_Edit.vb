' Designer-generated partial part of a DevExpress form that declares its toolbar buttons and grid
' columns, holds the form's business-entity and working state, and releases designer components
' when the form is disposed.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports Reportes

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Liquidacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers for these bar buttons attach through Handles clauses.
    ''' </summary>
    Friend WithEvents btnARendir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCambiarDetalle As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Entity fields are created with New, so they are never Nothing when the form is built.
    ''' </summary>
    Private BE As New Liquidacion_BE
    ''' <summary>
    ''' The lists start empty rather than Nothing, so they can be enumerated or added to right away.
    ''' </summary>
    Private BE_Prov As New List(Of Provision_BE.MovimientoBE)
    Private BE_Vou As New Voucher_BE
    Private BE_CtaBcoMov As New List(Of Movimiento_Cuenta_Banco_BE)

    Private IdAuditoria As Integer
    Private IdVoucher As Integer
    ''' <summary>
    ''' Decimal fields default to 0 until assigned.
    ''' </summary>
    Private Total As Decimal
    ''' <summary>
    ''' Dim at class level is Private; the table starts with no columns or rows.
    ''' </summary>
    Dim TB As New DataTable
    Private _Id_Registro As Integer

    ''' <summary>
    ''' InitializeComponent must run before any declared control is used, since it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization, and the
        ' container may be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form's own resources are freed on either path.
        MyBase.Dispose(disposing)
    End Sub

 End Class
