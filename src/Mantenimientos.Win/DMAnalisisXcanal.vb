' Declares the designer half of a DevExpress XtraForm, holding two dates, three data tables, an
' error string and a PlantillaERP_BL instance shared by the rest of the class. The constructor
' runs InitializeComponent, and Dispose releases the designer's component container before the
' base form. The pivot grid fields, check box and button are WithEvents members, so handlers bind
' to them through Handles clauses.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DMAnalisisXcanal
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables Locales"
    ''' <summary>
    ''' Until assigned, both dates hold Date.MinValue, because a VB Date field defaults to that
    ''' value.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Each of the three tables is a separate instance created with the form, and each starts with
    ''' no columns or rows.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TB_Linea As New DataTable
    ''' <summary>
    ''' This string defaults to Nothing, not an empty string, so checks on it must handle Nothing.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' VB runs field initializers after the base constructor and before the body of New, so this
    ''' object exists before InitializeComponent runs.
    ''' </summary>
    Dim BLPlantillas As PlantillaERP_BL = New PlantillaERP_BL
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and managed components must
        ' not be touched. The IsNot Nothing check covers a form whose designer created no
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last so the form's own resources are released after its child
        ' components.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to one moves any Handles-bound
    ''' handlers to that object.
    ''' </summary>
    Friend WithEvents colImporteSubtotal As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colImporteImpuesto As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colCanal As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField22 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colMotivo As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField29 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField26 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField40 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField41 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField42 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField47 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField49 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField54 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField56 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField57 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField60 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField61 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField58 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField62 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField63 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField64 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents chkMostrar As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' As with the pivot fields, replacing this button instance rewires its Handles-declared click
    ''' handlers automatically.
    ''' </summary>
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
End Class
