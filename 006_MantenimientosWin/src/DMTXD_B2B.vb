Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPrinting
Imports Newtonsoft
Imports Newtonsoft.Json

Imports Utilitarios
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors

Imports System.Speech.Synthesis
Imports Google.Apis.Drive.v3.Data
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DMTXD_B2B
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents field below stays Nothing until
    ''' it is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips disposal when the call comes from the finalizer (disposing False), where
        ' managed objects may already be finalized, and it also covers a container that was never
        ' assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths so the form's window handle and child controls are
        ' released even without a container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField40 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField41 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField43 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField44 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField47 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField48 As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' Each CheckedComboBoxEdit allows several checked items, so filters read from these editors
    ''' can carry more than one value or none.
    ''' </summary>
    Friend WithEvents cbTXD As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridField7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField8 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents cboSublinea As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboLinea As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSubCategoria As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMarca As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl

#Region "Declaración de Variables"

    Dim fechaIni As Date
    Dim fechaFin As Date

    ''' <summary>
    ''' The table is created with the form, so it is never Nothing, but it starts with no columns
    ''' and no rows until it is filled.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TB_Linea As New DataTable
    ''' <summary>
    ''' This starts as Nothing rather than an empty string, so callers that compare it should allow
    ''' for both.
    ''' </summary>
    Dim msg_error As String

    ''' <summary>
    ''' One instance is shared by all template operations for the lifetime of this form.
    ''' </summary>
    Dim BLPlantillas As New PlantillaERP_BL
    ''' <summary>
    ''' This defaults to 0 until the caller sets it, so it must be assigned before any code relies
    ''' on it.
    ''' </summary>
    Public Property idmodulo As Integer


#End Region

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
