' Declares part of a DevExpress form: its editor controls, and per-instance fields holding an
' Almacen_Movimiento_BE entity, an Almacen_Movimiento_BL object, a DataTable and two integer ids.
' The constructor builds the controls, and Dispose releases the component container before the
' base form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils
Imports Utilitarios.Util
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Man_Almacen_Movimiento_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents chk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgEntradaSalida As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgAutomatico As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAbrev As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chk_voucher As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' These initializers run before the constructor body, so each form instance has its own
    ''' entity, logic object and table before InitializeComponent runs.
    ''' </summary>
    Dim BE As New Almacen_Movimiento_BE
    Dim BLAlmacenMovimiento As New Almacen_Movimiento_BL
    Dim TB As New DataTable
    Dim IdAuditoria As Integer
    Dim _IdRegistro As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so the container is skipped,
        ' as it is when it was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are released even without
        ' a container.
        MyBase.Dispose(disposing)
    End Sub

End Class
