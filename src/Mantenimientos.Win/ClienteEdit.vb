' Backs a DevExpress editor window for a person record, with identity fields, two matching sets of
' location controls, a grid with add and remove buttons, and choices for sex, foreign status,
' wholesale and client-provider. The designer half of this partial class creates the controls, and
' WithEvents lets the handlers here attach to them with Handles clauses. Entity objects and lists
' held in private fields hold the data being edited. The caller sets Id_Registro to identify the
' record. The toolbar and button handlers close the form, pass control to Grabar, or switch the
' person type by setting Flag_PNatural and then calling Cargar_Tipo_Persona.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraBars
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ClienteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is released only on an explicit Dispose; when disposing is False
        ' the call comes from the finalizer, and other managed objects may already be collected,
        ' so they must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs last and in every case, so the form's own handle and controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are created by the designer. The fields whose names end in 2 repeat the first
    ''' block, from country through observation, so two independent sets of location values can be
    ''' edited side by side.
    ''' </summary>
    Friend WithEvents lbPais As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbNombre As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgExtranjero As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkMayorista As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tabUbigeo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnUbigeo As System.Windows.Forms.Panel
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbModulo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbArea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbZona As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The country, department, province and district pickers in both blocks use the project's
    ''' UC_Buscador_Nuevo control instead of a stock DevExpress editor.
    ''' </summary>
    Friend WithEvents cboDepartamento As UC_Buscador_Nuevo
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDistrito As UC_Buscador_Nuevo
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProvincia As UC_Buscador_Nuevo
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPais As UC_Buscador_Nuevo
    Friend WithEvents txtUbigeo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPerNatural As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents cmdPerJuridica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPerNatural As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAgencia As UC_Buscador_Nuevo
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAgencia2 As UC_Buscador_Nuevo
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbModulo2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbArea2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbZona2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDepartamento2 As UC_Buscador_Nuevo
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDistrito2 As UC_Buscador_Nuevo
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProvincia2 As UC_Buscador_Nuevo
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPais2 As UC_Buscador_Nuevo
    Friend WithEvents txtUbigeo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' gcPrincipal shows its rows through gvPrincipal, whose twelve columns are GridColumn1 through
    ''' GridColumn12. The btnAgregar and btnEliminar buttons are declared next to it.
    ''' </summary>
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDireccion2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chClienteProveedor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgSexo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblSexo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkNoCumple As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GrupoCumple As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaNacimiento As DevExpress.XtraEditors.DateEdit

    Private BE As New Persona_BE
    ''' <summary>
    ''' The lists are created empty rather than left as Nothing, so code can add to them or loop
    ''' over them before any data is loaded without a null check.
    ''' </summary>
    Private BEContacto As List(Of Persona_BE.ContactoBE) = New List(Of Persona_BE.ContactoBE)
    Private BEClienteVendedores As List(Of Persona_BE.clienteVendedoresBE) = New List(Of Persona_BE.clienteVendedoresBE)
    ''' <summary>
    ''' Like the lists, these entity objects are created once for each form instance when the form
    ''' is constructed.
    ''' </summary>
    Private BEcanal As Persona_BE.ClienteCanalVenta = New Persona_BE.ClienteCanalVenta
    Private BELocales As New Persona_BE.LocalesBE

    ''' <summary>
    ''' These fields start at their defaults: IdAuditoria is 0, Flag_PNatural is Nothing until a
    ''' person type is chosen, and Buscar_NroDoc is False.
    ''' </summary>
    Private IdAuditoria As Integer
    Private Flag_PNatural As String
    Private Buscar_NroDoc As Boolean

    ''' <summary>
    ''' A class-level Dim is Private; _Id_Registro is the backing field of Id_Registro.
    ''' </summary>
    Dim _Id_Registro As Integer
    Dim _flag_cliente_proveedor As String

    ''' <summary>
    ''' InitializeComponent must run first so that every WithEvents control exists before any
    ''' handler or caller touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The property does no checks: the value is stored and returned unchanged, and it reads 0
    ''' until a caller sets it.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' The toolbar exit and the cmdSalir button both close the form through Close, so both go
    ''' through the same closing path.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The toolbar save does nothing except call Grabar, so any validation or storing of the record
    ''' happens there.
    ''' </summary>
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' The flag is the inverse of the check state: checked gives "N" and unchecked gives "S". It is
    ''' assigned before Cargar_Tipo_Persona is called, so that call already sees the new value.
    ''' </summary>
    Private Sub btnPerJuridica_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerJuridica.CheckedChanged
        Flag_PNatural = If(btnPerJuridica.Checked, "N", "S")
        Cargar_Tipo_Persona()
    End Sub
End Class
