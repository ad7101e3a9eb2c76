' Holds the designer-managed half of an editing form: the component container, toolbar bars and
' buttons, lookups, date, spin and text editors, search controls and labels, along with private
' state for the record being edited. Dispose releases the container only on an explicit dispose,
' then hands off to the base form. Field initializers create the entity objects and the detail
' table before the constructor runs InitializeComponent, so every instance starts with its own
' empty objects.
Imports TelviZo.BusinessEntities
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components must not
        ' be touched. The container can also be Nothing if nothing was ever added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's handles and child controls are released
        ' even when there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses bind to their events. Assigning a new
    ''' control to a field moves those handlers to the new instance.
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
    Friend WithEvents lbMarca As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents busPartida As UC_Buscador_Nuevo
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chRetencion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busProveedor As UC_Buscador_Nuevo
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtPorcRetencion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImpRenta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumeroDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerieDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNetoPagar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRechazar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProcesar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExtornar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProveedor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents busProyecto As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lbProyecto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cbMes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents spAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lbPeriodo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busCentroCostos As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lbCC As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' These three entities are created once for each form instance and are never Nothing
    ''' afterward. Code that reuses them for a second record has to reset their properties itself.
    ''' </summary>
    Dim BE As New Documento_Recepcion_BE
    Dim BE_Prov As New Provision_BE
    Dim BE_Vou As New Voucher_BE
    ''' <summary>
    ''' The detail table starts with no columns and no rows until code defines its schema or fills
    ''' it.
    ''' </summary>
    Dim TB_Det As New DataTable

    ''' <summary>
    ''' These integer fields start at 0 and stay 0 until code assigns them, so 0 is what an unset
    ''' identifier reads as.
    ''' </summary>
    Dim IdAuditoria As Integer

    Dim idprovision As Integer

    Dim IdVoucher As Integer

    Dim _Id_Registro As Integer

    Dim _Codigo_Programacion As Integer

    ''' <summary>
    ''' Both flags start False, so any behavior that depends on them stays off until they are set.
    ''' </summary>
    Dim _Flag_Reenviar As Boolean

    Dim _Flag_Obra As Boolean

    ''' <summary>
    ''' InitializeComponent has to run before any other code in the constructor, because until then
    ''' every WithEvents control field is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
