' Part of an editing form that declares its editor controls, keeps per-instance business entity
' objects and flags, exposes a record id, and closes the form from either a toolbar item or a
' button. Disposal releases the designer component container before handing off to the base form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HD_ClienteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is touched only on explicit disposal, since a finalizer-driven call must
        ' not reach other managed objects, and it may be Nothing when no designer components were
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every path, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rgExtranjero As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPerNatural As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents cmdPerJuridica As SimpleButton
    Friend WithEvents cmdPerNatural As SimpleButton
    Friend WithEvents chClienteProveedor As CheckEdit
    Friend WithEvents LabelControl17 As LabelControl
    Friend WithEvents txtCumpleanio As TextEdit
    Friend WithEvents GrupoCumple As GroupControl
    Friend WithEvents cbMes As LookUpEdit
    Friend WithEvents LabelControl18 As LabelControl
    Friend WithEvents LabelControl19 As LabelControl
    Friend WithEvents txtDia As TextEdit

#Region "Declaraciones Miembros"
    ''' <summary>
    ''' These entity objects are fresh per form instance, so two open forms never share this state.
    ''' </summary>
    Private BE As New Persona_BE
    Private BEContacto As New List(Of Persona_BE.ContactoBE)
    Private BEClienteVendedores As New List(Of Persona_BE.clienteVendedoresBE)
    Private BEcanal As New Persona_BE.ClienteCanalVenta
    Private BELocales As New Persona_BE.LocalesBE
    Dim IdAuditoria As Integer
    Dim Flag_PNatural As String
    Dim Buscar_NroDoc As Boolean
    Dim _Id_Registro As Integer
    Dim _flag_cliente_proveedor As String
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads and writes only the backing field, which stays 0 until assigned.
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
    ''' Both the toolbar item and the button route through Close, so the same closing events fire
    ''' either way.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
