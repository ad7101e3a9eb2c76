' A DevExpress form for editing a person or company record, holding the toolbar, labels, text
' boxes, document-type lookup, person-type check items and active check box. It also keeps a
' Persona_BE entity and a few state values, builds its controls in the constructor and releases
' them in Dispose.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.LookAndFeel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_Tercero_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to each of these bars, buttons and editors through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbReferencia As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtApePaterno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbApePaterno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbNombre As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbApeMaterno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtApeMaterno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNroDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRazonSocial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbRazonSocial As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    ''' <summary>
    ''' Unlike the large buttons, these check items keep a checked state of their own between
    ''' clicks.
    ''' </summary>
    Friend WithEvents btnPerNatural As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnPerJuridica As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chActivo As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' The entity is created with the form, so it is not Nothing unless code later assigns Nothing
    ''' to it.
    ''' </summary>
    Dim BE As New Persona_BE
    ''' <summary>
    ''' Until code sets them, these fields keep their defaults: 0 for the integer, Nothing for the
    ''' strings and False for the boolean.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim Flag_PNatural As String
    Dim Flag_Multiple As String
    Dim Buscar_NroDoc As Boolean


    ''' <summary>
    ''' The constructor only builds the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose, not from a finalizer where
        ' disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
