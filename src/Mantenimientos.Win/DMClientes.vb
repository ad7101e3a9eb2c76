' Designer-side part of a DevExpress form whose constructor builds its controls and whose Dispose
' releases them; it also declares a date pair, three data tables and a PlantillaERP_BL instance.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports SPM
Imports Utilitarios
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DMClientes
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit Dispose, not from the finalizer, and only if
        ' the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs after the components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PivotGridField70 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents btnExportarTXT As DevExpress.XtraBars.BarLargeButtonItem

    Dim fechaIni, fechaFin As Date
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TB_Linea As New DataTable
    Dim msg_error As String
    Dim BLPlantillas As New PlantillaERP_BL
#Region "Constructor"
    ''' <summary>
    ''' InitializeComponent must run before any control is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region
End Class
