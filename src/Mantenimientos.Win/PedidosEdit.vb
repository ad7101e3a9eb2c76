' Declares the designer-managed half of a DevExpress order-editing form: the WithEvents controls
' it lays out, plus the private working state that the form's other code reads and writes. The
' business objects and DataTables are created by field initializers when an instance is
' constructed, before the constructor calls InitializeComponent. Disposal releases the designer's
' component container and then hands off to the base form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Math
Imports Mantenimientos.Win.Interfaces_FE
Imports Mantenimientos.Win.Configuracion
Imports Newtonsoft.Json
Imports System.Speech.Synthesis
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Utilitarios
Imports DevExpress.XtraEditors.Controls
Imports Mantenimientos.Win.Tesoreria
Imports System.Runtime.InteropServices
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PedidosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields let handlers bind through Handles clauses, so renaming one breaks
    ''' every Handles clause that names it.
    ''' </summary>
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDirEntrega As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUbigeo As UC_Buscador_Nuevo
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAgencia As UC_Buscador_Nuevo
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbPedidoTipo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkInafecto As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cbEmpresas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboOferta As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTRF As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chCanjeLetras As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboAgencia2 As UC_Buscador_Nuevo
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents cboAgencia3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents rgCliente As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgComprador As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' Class-level Dim fields are Private, and their initializers run before the constructor body,
    ''' so these objects already exist when InitializeComponent runs.
    ''' </summary>
    Dim BE As New Pedidos_BE
    Dim BEmovimiento As New List(Of Pedidos_BE.MovimientoBE)
    Dim BLPedido As New Pedidos_BL
    Dim BLKardex As New Kardex_BL
    ''' <summary>
    ''' Each DataTable starts with no columns or rows until something loads it.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBEmpresas As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim TBMonedas As New DataTable
    Dim TBLocales As New DataTable
    Dim TBStock As New DataTable
    Dim TBProveedor As New DataTable
    Dim TBProveedorConsignacion As New DataTable
    Dim TBAlmacenesArrow As New DataTable
    Dim TBCliente As New DataTable
    Dim TBClienteConsignacion As New DataTable
    ''' <summary>
    ''' IGV has no initializer, so it is zero until assigned, and any product computed with it
    ''' before then is zero.
    ''' </summary>
    Dim IGV As Decimal
    Dim init As Boolean = False
    ''' <summary>
    ''' Two parent-form references of different types, both Nothing until assigned.
    ''' </summary>
    Dim _padre As Pedidos
    Dim _padreComercial As PedidosComercial
    ''' <summary>
    ''' Three Integers declared on one line, each defaulting to zero.
    ''' </summary>
    Dim _idpedido, _clienteP, _idorder As Integer
    ''' <summary>
    ''' A public auto-property, so a caller can set it after construction and before showing the
    ''' form; it defaults to False.
    ''' </summary>
    Public Property flagClonar As Boolean
    Dim BLInterface As New Interfaces_BL
    Dim mensajeError As String = ""
    Dim Secuencia As String
    Dim Ubigeo As String
    Dim Agencia As String
    Dim EnviarRabbit As Boolean = False
    ''' <summary>
    ''' Nothing until a caller assigns it, so code using it must check for Nothing first.
    ''' </summary>
    Public Property padreOnline As PedidosOnline

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container-owned components exist, and disposing is
        ' False on the finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own handle and child controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
