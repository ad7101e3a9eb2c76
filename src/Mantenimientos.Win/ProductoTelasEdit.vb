' Declares the fields of a DevExpress XtraForm used to edit a product record: entity objects,
' DataTables meant to feed the lookup editors, and the editor controls themselves. The constructor
' runs InitializeComponent, and Dispose frees the designer component container before the base
' form cleans up its own controls. The controls are WithEvents fields, so any Handles clauses
' elsewhere in the class attach to them automatically.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoTelasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    ''' <summary>
    ''' Field initializers run once per instance, after the base XtraForm constructor and before
    ''' InitializeComponent, so every form gets its own fresh entity objects.
    ''' </summary>
    Dim BE As New Producto_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer

    ''' <summary>
    ''' Each table starts with no columns and no rows, so a lookup bound to one shows nothing until
    ''' the table is filled.
    ''' </summary>
    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable
    Dim TBColores As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBCaracteristicas As New DataTable
    Dim TBVigencia As New DataTable

    Dim BLCaracteristicas As New Caracteristicas_BL
    Dim TBCodigos As New DataTable

#Region " Propiedades Personalizados "

    ''' <summary>
    ''' These backing strings start as Nothing until something assigns them.
    ''' </summary>
    Private _Id_Registro As String

    Private _idclonar As String
    Private _codigo_padre As String


#End Region

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when called from the finalizer, so managed components are left alone
        ' on that path; the null check covers a form whose designer added no container components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own controls and window handle are still
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents wraps each field in a property, so reassigning a control detaches its handlers
    ''' from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents cboProveedor As UC_Buscador_Nuevo
    Friend WithEvents txtAbreviadoTemporada As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbCategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProducto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbSubLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbUnidadMedida As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cboCaracteristicasColorTelas As UC_Buscador_Nuevo
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRendimiento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDensidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAncho As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rbTipoTela As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProducto As UC_Buscador_Nuevo
    Friend WithEvents rgTipoCompra As DevExpress.XtraEditors.RadioGroup

    Friend WithEvents cboTipoProducto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbVigencia As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
End Class
