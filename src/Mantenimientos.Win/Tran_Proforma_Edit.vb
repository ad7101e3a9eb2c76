' Designer-generated part of a DevExpress XtraForm for editing a proforma: it declares the form's
' controls, its component container and its disposal, plus per-instance state made of data tables,
' an audit id, a proforma number and an edit flag. The WithEvents control fields start as Nothing,
' so the constructor calls InitializeComponent before anything else can touch them.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios.UTM
Imports System.Data
Imports Reportes.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Proforma_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose (disposing True), not on the
        ' finalizer path, and the Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, after the components, so the form's own resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents keeps any Handles clauses attached to whichever instance the field currently
    ''' holds, even if the field is reassigned.
    ''' </summary>
    Friend WithEvents cboEntrega As UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDeadLine As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboFormaPago As UC_Buscador_Nuevo
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTiempoEntrega As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents btnVistaPrevia As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gcProveedores As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProveedores As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcDetalleProforma As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetalleProforma As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These initializers run for each new form before the constructor body, so every form gets its
    ''' own entity and empty tables rather than sharing them.
    ''' </summary>
    Dim BE As New Compra_Proforma_BE
    Dim TB As New DataTable
    Dim TB_Prov As New DataTable
    Dim TB_Comparativos As New DataTable
    Dim TBPlantillas As New DataTable
    Dim TBProductos As New DataTable
    ''' <summary>
    ''' Until assigned, these hold 0, 0 and False.
    ''' </summary>
    Private IdAuditoria As Integer
    Private Numero_Proforma As Integer
    Private Editar As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
