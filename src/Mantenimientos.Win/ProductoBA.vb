' Declares one part of a DevExpress XtraForm: its disposal override, the editor and grid controls
' as WithEvents fields, its working state, and the public properties a caller can fill. The
' constructor only calls InitializeComponent. In VB, field initializers run before the constructor
' body, so every entity object, DataTable and business-logic instance below already exists by
' then. Those objects are created once per form instance and are shared by whichever methods of
' the class use them.
Imports TelviZo.Win.CLS_Win
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors
Imports Notificaciones
Imports Utilitarios  '' UTILITARIO
Imports System


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoBA
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is true only for an explicit Dispose call. components has no initializer, so
        ' it can still be Nothing, and the check avoids a NullReferenceException in that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base XtraForm always gets to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. Friend makes them reachable from
    ''' other code in the same assembly.
    ''' </summary>
    Friend WithEvents cbUnidadMedida As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents gcColores As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvColores As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These check-edit repository items are in-place editors used inside grid columns, not
    ''' standalone controls.
    ''' </summary>
    Friend WithEvents chkOKColores As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcTallas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTallas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOKTallas As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbCoreNocore As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtEvento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbRankingVtaColor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbMesa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbLifecycle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbRayaPrintSolido As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' cboCliente is a UC_Buscador_Nuevo, a control type brought in through the imported
    ''' namespaces.
    ''' </summary>
    Friend WithEvents cboCliente As UC_Buscador_Nuevo
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCurva As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTallas As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' cbCanal is a CheckedComboBoxEdit, so it can hold several checked items at once, unlike the
    ''' single-choice ComboBoxEdit fields.
    ''' </summary>
    Friend WithEvents cbCanal As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPVP As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' These entity objects are created with the form, so they are never Nothing unless code
    ''' replaces them.
    ''' </summary>
    Dim BEPersona As New Persona_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim BECaracteristicas As New Producto_BE.CaracteristicasBE
    ''' <summary>
    ''' These Integer fields hold 0 until assigned.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer

    ''' <summary>
    ''' These DataTables start with no columns and no rows, so code reading them before they are
    ''' filled sees an empty table.
    ''' </summary>
    Dim TB_Categoria As New DataTable()
    Dim TB_Linea As New DataTable()
    Dim TB_SubLinea As New DataTable

    '' --> TAB CARACTERÍSTICAS
    Dim TBCaracteristicas As New DataTable()
    Dim TBColores As New DataTable
    Dim TBTallas As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBListaPrecios As New DataTable
    Dim TBSubCategoria As New DataTable
    Dim TBMaterial As New DataTable
    Dim TBVigencia As New DataTable
    Dim TBHechoEn As New DataTable
    '<---

    Dim BLCaracteristicas As New Caracteristicas_BL
    Dim CodigoPadre As String = ""
    ''' <summary>
    ''' codigo_generico and the underscore-prefixed fields below have no initializer, so they start
    ''' as Nothing.
    ''' </summary>
    Dim codigo_generico As String
    Dim _Id_Registro As String
    Dim _idclonar As String
    Dim _codigo_padre As String
    Dim _solo_padre As String
    Dim SecuenciaTmp As String = ""  '' TEMPORAL SECUENCIA
    Dim canalOrigen As String = ""
    Dim ProductoTmp As String = ""
    ''' <summary>
    ''' These are auto-implemented properties with no initializer. BE, TBCodigos and the String
    ''' properties are Nothing, and idplanBA is 0, until a caller assigns them.
    ''' </summary>
    Public Property BE As Producto_BE
    Public Property TBCodigos As DataTable
    Public Property idplanBA As Integer
    Public Property Categoria As String
    Public Property subCategoria As String
    Public Property linea As String
    Public Property sublinea As String
    Public Property temporada As String
    Public Property marca As String
    Public Property pvp_publico As String
    Public Property coleccion As String
    Public Property modelo As String
    Public Property canal As String
    Public Property nombre_estilo As String
    Public Property raya_print_solido As String
    Public Property descripcion As String
    Public Property material As String
    Public Property Color As String
    Public Property talla As String
    Public Property Roles As String
    ''' <summary>
    ''' The empty parentheses are an empty parameter list, not an array marker, so idEliminadas and
    ''' EsInicio are plain String properties.
    ''' </summary>
    Public Property idEliminadas() As String

    Public Property EsInicio() As String

    ''' <summary>
    ''' InitializeComponent builds the designer controls and assigns them to the WithEvents fields,
    ''' so nothing should touch those fields before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
