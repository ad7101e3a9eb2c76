' Declares the fields of a DevExpress edit form: its labels, document search control, date editor,
' toolbar buttons and grid columns, plus entity objects, data tables and plain values for bank
' code, account, income or expense, record id, year and month. The constructor builds the
' controls, and Dispose frees the component container when the form is disposed.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Movimiento_Cuenta_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds designer-created components and is released only through Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busDocumento As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents defechaDoc As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCambiarDetalle As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Both entity objects are created with each form instance.
    ''' </summary>
    Dim BE As New Movimiento_Cuenta_Banco_BE
    Dim BE_Vou As New Voucher_BE

    Dim IdAuditoria As Integer
    Dim IdVoucher As Integer

    Dim Automatico As String

    Dim TB As New DataTable
    Dim TB_Banco_Cuenta As New DataTable

    Private _Codigo_Banco As String
    Private _Cuenta_Banco As String
    Private _Ingreso_Egreso As String
    Private _Id_Registro As Integer
    Private _Anio As Integer
    Private _Mes As Integer

    ''' <summary>
    ''' Two parent references, one for each parent form type.
    ''' </summary>
    Private _Padre_I As Tran_Movimiento_Cuenta_Banco_Ingreso
    Private _Padre_E As Tran_Movimiento_Cuenta_Banco_Egreso

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any handler
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, only the base class cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
