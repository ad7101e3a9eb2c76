Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports
Imports Reportes

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Recepcion_Programacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The finalizer path passes disposing as False and must not touch other managed objects,
        ' so the container is released only on an explicit Dispose; components stays Nothing when
        ' the designer creates no container-owned component.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in both paths and after the container is released, so the form's own handles
        ' are freed even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents lbProyecto As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' busProyecto is a user control from this namespace, so its events and layout come from that
    ''' control and not from DevExpress.
    ''' </summary>
    Friend WithEvents busProyecto As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' Each form instance creates its own BE when it is constructed, so two open windows never
    ''' share it.
    ''' </summary>
    Private BE As New Documento_Recepcion_Programacion_BE
    Private Numeracion_Proyecto As String
    ''' <summary>
    ''' TB starts as an empty DataTable rather than Nothing, so code can read its rows before any
    ''' data is loaded.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' IdAuditoria holds 0 until something assigns it.
    ''' </summary>
    Private IdAuditoria As Integer
    ''' <summary>
    ''' Id_Registro holds 0 until a caller sets it, so a caller that needs a specific record must
    ''' set it before that record is read.
    ''' </summary>
    ''' <summary>
    ''' Both flags default to False until a caller sets them.
    ''' </summary>

    ''' <summary>
    ''' InitializeComponent must run before any control is used, because every WithEvents field
    ''' below stays Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
