' Declares a DevExpress form's pivot grid fields together with its working state: a date pair,
' three data tables, an error string, a plantilla business-logic object and a public module id.
' The constructor builds the designer controls before anything else can touch them. Dispose
' releases the components container only on an explicit dispose, then always hands off to the base
' form.
Imports System.Data.SqlClient
Imports Dao = Mantenimientos.Win.clsDataAccessDN
Imports DevExpress.XtraBars
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DMVentasTXD
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields' events; assigning a new object to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField8 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField9 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField10 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField13 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField14 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField15 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField16 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField18 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField17 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField24 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField23 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField22 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField29 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField28 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField26 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField40 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField41 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField42 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField43 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField44 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField47 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField48 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField49 As DevExpress.XtraPivotGrid.PivotGridField

    ''' <summary>
    ''' Both dates hold Date's default value until code assigns them.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' These initializers run during construction, before the constructor body, so each table
    ''' exists, empty, as soon as the form is created.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TB_Linea As New DataTable
    Dim msg_error As String
    ''' <summary>
    ''' Created per form instance, so two open forms never share this object.
    ''' </summary>
    Dim BLPlantillas As New TelviZo.BusinessLogic.PlantillaERP_BL
    ''' <summary>
    ''' An auto-property that reads 0 until a caller sets it; being public, callers can set it after
    ''' construction.
    ''' </summary>
    Public Property idmodulo As Int32

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents fields above stay Nothing until
    ''' it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, so the check prevents a NullReferenceException. The disposing
        ' flag limits this managed cleanup to explicit Dispose calls.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form releases its own resources whether or not
        ' components existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
