' Partial class of a DevExpress form that declares the editors, grids, tab pages and buttons it
' uses as WithEvents fields, plus per-instance data tables, string fields and a public idModulo
' property. The constructor builds the controls through InitializeComponent. Dispose releases the
' components container before handing off to the base form. The only handler here closes the form
' when the btnSalir bar item is clicked.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SucursalesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any method with a Handles clause on one of these fields attach to its
    ''' events. Renaming or removing a field breaks every handler that names it.
    ''' </summary>
    Friend WithEvents cboProvincia As UC_Buscador_Nuevo
    Friend WithEvents tabCuentaBanco As System.Windows.Forms.TabPage
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busCuenta As UC_Buscador_Nuevo
    Friend WithEvents cmdAgregarOC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEliminarOC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcCuenta As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DESCRIPCION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CUENTA_BANCO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents SECUENCIA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CUENTA_BANCOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IDSUCURSAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CODIGO_MONEDAS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CUENTAS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CODIGO_BANCOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtM2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLatitudY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLongitudX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkMarca As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCPE As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tabUsuario As System.Windows.Forms.TabPage
    Friend WithEvents gcUsuario As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUsuario As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdEliminarU As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAgregarU As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busUsuario As UC_Buscador_Nuevo
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' LookUpEdit fields hold no data until a data source is assigned to them. Until then they show
    ''' no rows.
    ''' </summary>
    Friend WithEvents cbTipoSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkTermica As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkConsignacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbAlmacenConsignacion As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblZona As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboZona As DevExpress.XtraEditors.LookUpEdit

#Region " Variables Globales..."
    Dim BE As New Sucursal_BE
    Dim BEUbicacion As New TelviZo.BusinessEntities.Sucursal_BE.Sucursales_Ubicacion_BE

    ''' <summary>
    ''' Each DataTable is created with the form instance, so it is never Nothing and is not shared
    ''' between two open copies of the form.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBListaMarcas As New DataTable
    Dim TBCuentaBanco As New DataTable
    Dim TBUsuario As New DataTable
    Dim BL As New Sucursal_BL
    Private _id As Integer
    ''' <summary>
    ''' This one Dim declares eight String fields at once. All of them start as Nothing, not as
    ''' empty strings.
    ''' </summary>
    Private codigo_banco, cuentabanco, codigo_moneda, cuenta, codigo_usuario, nombre, cargo, email As String

    ''' <summary>
    ''' Auto-implemented Integer property, 0 until a caller sets it. Being Public, it can be set
    ''' after construction but before the form is shown.
    ''' </summary>
    Public Property idModulo As Integer

#End Region

    ''' <summary>
    ''' InitializeComponent must run first. Every control field above stays Nothing until it does,
    ''' so any setup code belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when nothing was added to the container. AndAlso skips the
        ' Dispose call in that case and when disposing is False, which is the finalizer path where
        ' managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which a handler can cancel. A form opened with Show is disposed on
    ''' close, while one opened with ShowDialog is only hidden and must be disposed by its caller.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
