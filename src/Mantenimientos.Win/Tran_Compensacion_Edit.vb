' Declares part of a DevExpress XtraForm used for editing: the controls the designer manages and
' the state each form instance keeps. The entity, movement-list, voucher and DataTable fields are
' created when the form is constructed, so other code never finds them Nothing. The constructor
' calls InitializeComponent before anything else can touch the controls. Dispose frees the
' designer container only when disposing is True, and always hands on to the base form.
Imports System.ComponentModel
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Compensacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnARendir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCambiarDetalle As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents rgCobrarPagar As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Field initialisers run before the constructor body, so each instance starts with its own
    ''' empty entity and lists before InitializeComponent runs.
    ''' </summary>
    Dim BE As Compensacion_BE = New Compensacion_BE
    Dim BE_Prov_Mov As List(Of Provision_BE.MovimientoBE) = New List(Of Provision_BE.MovimientoBE)
    Dim BE_Vou As Voucher_BE = New Voucher_BE
    Dim BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE) = New List(Of Documento_Transaccion_BE.MovimientoBE)
    ''' <summary>
    ''' These three values stay at zero until other code assigns them.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim IdVoucher As Integer
    Dim Total As Decimal
    Dim TB As DataTable = New DataTable
    Private _Id_Registro As Integer
    Private _Padre As Tran_Compensacion

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skips the container when the designer created none. When disposing is False, only the
        ' base class cleans up, because managed objects may already have been finalised.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
