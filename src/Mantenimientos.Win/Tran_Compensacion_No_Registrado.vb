' Holds the designer-declared half of a DevExpress form: a bar manager with large and check
' buttons, search controls, text editors, a check box, a radio group and a lookup editor. The
' constructor builds these controls through InitializeComponent, and Dispose releases the
' designer's component container before the base form tears down its own window and child
' controls.
Imports TelviZo.BusinessEntities.Compensacion_BE
Imports TelviZo.BusinessLogic.Compensacion_BL

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Compensacion_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent creates and places every control declared below, so any code that
    ''' touches those fields must run after this call, or it will find them still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose, not during finalization, and
        ' components can be Nothing when no container-owned component was created, so both checks
        ' are needed to avoid a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whatever the flag is, so the form's handle and child controls are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so event handlers elsewhere in the partial class can
    ''' bind to it through Handles clauses.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents busCentroCostos As UC_Buscador_Nuevo
    Friend WithEvents lbCC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chAdelanto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgDebeHaber As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents busAuxiliar As UC_Buscador_Nuevo
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoAuxiliar As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAnalitico As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' These three bar items are check items, so each one keeps a checked state rather than acting
    ''' as a one-shot button.
    ''' </summary>
    Friend WithEvents btnPartida As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnConcepto As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnCuenta As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busAnexo As UC_Buscador_Nuevo

#Region "Implementaciones"
#End Region
End Class
