' Designer-side part of a DevExpress product editing form, declaring its controls (fabric colour,
' rendimiento, density and width inputs, fabric-type radio group, product, model and brand
' selectors) and form-level state shared with the class's other partial parts. That state includes
' product entity objects, an audit id, a product sequence, and lookup tables for categories,
' lines, sublines, colours and codes. The constructor calls InitializeComponent, and Dispose
' releases the component container before base disposal.
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoEdit_Exit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles elsewhere in this partial class attach to
    ''' these controls' events.
    ''' </summary>
    Friend WithEvents cboCaracteristicasColorTelas As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRendimiento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDensidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAncho As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rbTipoTela As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProducto As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboModelo As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' These objects and tables are created with each form instance, so they start empty rather
    ''' than Nothing.
    ''' </summary>
    Dim BE As New Producto_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer
    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable
    Dim TBColores As New DataTable
    Dim BLCaracteristicas As New Caracteristicas_BL

    Dim TBCodigos As New DataTable

    Private _Id_Registro As String
    Private _idclonar As String
    Private _codigo_padre As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is skipped when it is Nothing. When disposing is False (finalizer path),
        ' managed components are left untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released whether or
        ' not a container exists.
        MyBase.Dispose(disposing)
    End Sub

End Class
