' Declares a DevExpress form that holds a proforma entity, a supplier entity, decimal totals, a
' data table and audit and document numbers, builds its controls in the constructor, and releases
' its designer components when disposed.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGauges.Win.Gauges
Imports DevExpress.XtraGauges.Win.Gauges.Digital
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports Reportes.Win
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Tran_Proforma_Proveedor
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not during finalization, and
        ' is skipped when no components were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed last, whatever the flag.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtObs As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

#Region "  Declaraciones "
    Private BE As New Compra_Proforma_BE
    Private BEProv As New Compra_Proforma_BE.ProveedorBE
    ''' <summary>
    ''' All seven totals start at zero.
    ''' </summary>
    Dim TotalPU, SubTotal, Impuesto, Descuento, Inafecto, Total, IGV As Decimal
    Dim TB As New DataTable
    Dim IdAuditoria, IdAuditoria_Solicitud, Numero_Documento As Integer
    Dim Editar As Boolean
    Private _Id_Registro As Integer
    Private _idAuditoriaProforma As Integer
    Private _numero_proforma As Integer
    Private _IdPersona As Integer
    Private _codigoEstadoProforma As String
    Private _Padre As Tran_Proforma_Edit
#End Region

    ''' <summary>
    ''' InitializeComponent runs first so the controls exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
