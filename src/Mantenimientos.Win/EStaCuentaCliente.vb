' Declares the controls and working state of a DevExpress form that combines a toolbar of large
' buttons, a grid, a date range, a cash-box lookup, a checkbox and a client search control.
' Business-entity objects, data tables and plain string fields are held at form level so every
' handler in the partial class shares one copy. The constructor builds the controls, and Dispose
' releases the component container when the form closes.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EStaCuentaCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose and only if a container was created;
        ' on the finalizer path they are skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form's own window resources are freed even when
        ' there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to these
    ''' controls' events; Friend exposes them to the whole assembly.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnVerDetalle As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboClientes As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents cbCaja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkPendientes As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' VB runs these initializers after the base constructor and before InitializeComponent, so
    ''' each entity object already exists when the form loads.
    ''' </summary>
    Dim BE_PtoVta As Parametro_Punto_Venta_BE = New Parametro_Punto_Venta_BE
    Dim BE As Documento_Caja_BE = New Documento_Caja_BE
    Dim BEGiftPos As Gift_Pos_BE = New Gift_Pos_BE
    Dim BEGiftCard As Gift_Card_Sede_Central_BE = New Gift_Card_Sede_Central_BE
    ''' <summary>
    ''' Unlike its neighbours this field starts as Nothing and must be assigned before any member is
    ''' used.
    ''' </summary>
    Dim BE_Sede As Sede_Central_BE
    Dim BE_Back As Documento_Caja_Historial_BE = New Documento_Caja_Historial_BE
    ''' <summary>
    ''' These tables start with no columns or rows until code fills them.
    ''' </summary>
    Dim tablaCaja As New DataTable
    Dim TB_FPV As New DataTable
    Dim Tabla As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim Tabla_FPV_Del As New DataTable
    ''' <summary>
    ''' Integer fields start at 0 and the String fields below at Nothing until assigned.
    ''' </summary>
    Dim contador As Integer
    Dim fechaIni, fechaFin As Date
    Dim Referencia As String

    Dim Codigo_Banco, Cuenta_Banco As String

    Dim Server_SC, DB_SC, Usuario_SC, PWD_SC, Con_SC As String
    Dim Codigo_Almacen_PtoVta, Doc_Part_Sal_PtoVta,
    Mov_Sal_Venta_PtoVta, Doc_Part_Ing_PtoVta,
    Mov_Ing_Dev_Venta_PtoVta As String
    Dim BLFormaPagoComercial As New FormaPagoComercial_BL

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
