' Declares the controls, entity objects and DataTables that this DevExpress XtraForm keeps as
' instance state. The constructor builds the form's controls, and Dispose releases the component
' container before the base form cleans up.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoTerminadoPlumasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler marked with Handles on these fields attach automatically
    ''' whenever the field is assigned.
    ''' </summary>
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboColor2 As UC_Buscador_Nuevo
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboColor1 As UC_Buscador_Nuevo
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAplicaciones As UC_Buscador_Nuevo
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMedida As UC_Buscador_Nuevo
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rgAplicaciones As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtAbreviadoSublinea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboTipoProducto As DevExpress.XtraEditors.LookUpEdit

    ''' <summary>
    ''' Each New clause runs during construction, so these objects exist before any form code uses
    ''' them.
    ''' </summary>
    Private BE As New Producto_BE
    Private BECompra As New Producto_BE.CompraBE
    Private BECaracteristicas As New Producto_BE.CaracteristicasBE
    ''' <summary>
    ''' Until assigned, these Integer fields hold 0.
    ''' </summary>
    Private IdAuditoria As Integer
    Private Secuencia_Producto As Integer
    ''' <summary>
    ''' Each DataTable starts with no columns and no rows.
    ''' </summary>
    Private TB_Categoria As New DataTable
    Private TB_Linea As New DataTable
    Private TB_SubLinea As New DataTable

    Private TBCaracteristicas As New DataTable
    Private TBColores As New DataTable
    Private TBTallas As New DataTable
    Private TBMarcas As New DataTable
    Private TBCodigos As New DataTable

    Private BLCaracteristicas As New Caracteristicas_BL
    Private codigo_generico As String

    ''' <summary>
    ''' Until assigned, these String fields hold Nothing.
    ''' </summary>
    Private _Id_Registro As String
    Private _idclonar As String
    Private _codigo_padre As String

    ''' <summary>
    ''' InitializeComponent runs first so the designer-declared controls exist before any later
    ''' setup uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not when disposing is
        ' False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form's own resources are freed in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
