' Declares the per-instance state of a partial DevExpress form and builds its designer controls
' when created.
#Region " Imports "

Imports System.Data.SqlClient
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.DXErrorProvider
Imports ClsReportes.Win.Helpers

#End Region

Partial Public Class Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm
#Region " Variables Globales "
    Dim BE As New Compra_Solicitud_BE
    Dim TotalPU, SubTotal, Impuesto, Descuento, Inafecto, Total, IGV As Decimal
    ''' <summary>
    ''' Each of the four variables gets its own new empty DataTable, not one shared table.
    ''' </summary>
    Dim TB, TB_Dist, TB_UM, TB_ESTADOS As New DataTable
    Dim IdAuditoria As Integer
    Dim Numero_Orden As Integer
    Dim _aprobador As Boolean
    Dim Editar As Boolean
    Dim codigo_almacen As Integer = 0
    ''' <summary>
    ''' Set to the current date and time when the form instance is created.
    ''' </summary>
    Dim fecha_entrega As Date = Now
    Dim centro_costo, filtro_busqueda As String
    Dim _Id_Registro As Integer
    Dim _partida, _cuenta_contable As String
    Dim _padre As Solicitudes = New Solicitudes()

    Dim _centroCosto As DataTable
    Dim _seguridad As Boolean
    Dim _tipo_compra As Integer
    Dim _detalle As DataTable = New DataTable()
    Dim _idmodulo, _idcategoria, _idlinea As Integer
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
