' Declares part of a DevExpress XtraForm for editing a product. It releases the designer's
' component container when the form is disposed. It exposes the controls of the TabAmarre tab: a
' UC_Buscador_Nuevo search box, PVP and discount text edits, and two check boxes. It also holds
' per-form state: a Producto_BE with its CompraBE, two integers, a set of DataTables, two
' business-logic objects and four string fields.
Imports System.Drawing.Imaging
Imports DevExpress.XtraSplashScreen
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_Producto_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose (disposing True) and only if the
        ' designer created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are released even when
        ' there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents TabAmarre As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboProductoAmarre As UC_Buscador_Nuevo
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPVPAmarre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDsctoAmarre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Chgratuita As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPapel As DevExpress.XtraEditors.CheckEdit

#Region "Declaracion de Variables"

    ''' <summary>
    ''' These objects are built when the form is constructed, so they are never Nothing when other
    ''' members read them.
    ''' </summary>
    Private BE As New Producto_BE
    Private BECompra As New Producto_BE.CompraBE
    Private IdAuditoria As Integer
    Private Secuencia_Producto As Integer

    ''' <summary>
    ''' Each DataTable starts empty with no columns and belongs to this form instance only.
    ''' </summary>
    Dim TB_Categoria As New Data.DataTable
    Dim TBImagenes As New Data.DataTable
    Dim TB_Linea As New Data.DataTable
    Dim TB_SubLinea As New Data.DataTable
    Dim TBAlmacen As New Data.DataTable
    Dim TBListaPrecios As New Data.DataTable

    Dim TBGrupos As New Data.DataTable
    Dim BLGrupos As New FamiliaGrupos_BL

    Dim TBCaracteristicas As New Data.DataTable
    Dim BLCaracteristicas As New Caracteristicas_BL

    Dim TBReceta As New Data.DataTable
    Dim TBUnidad As New Data.DataTable
    Dim TBVigencia As New Data.DataTable

    ''' <summary>
    ''' These strings stay Nothing until something assigns them.
    ''' </summary>
    Private _Id_Registro As String
    Private _idclonar As String
    Private _codigo_padre As String
    Private _solo_padre As String

#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before any other code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
