' Partial form class declaring form-level state: a Voucher_BE instance, Soles and Dolares decimal
' totals, two DataTables and a flag.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities

Partial Public Class Tran_Voucher_Edit

    Dim BE As New Voucher_BE
    Dim Debe_Soles, Haber_Soles, Saldo_Soles As Decimal
    Dim Debe_Dolares, Haber_Dolares, Saldo_Dolares As Decimal
    Dim IdAuditoria, Voucher As Integer
    ''' <summary>
    ''' With As New, each named variable gets its own separate DataTable instance.
    ''' </summary>
    Dim TB, TB_Libro As New DataTable
    Dim nuevo As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
