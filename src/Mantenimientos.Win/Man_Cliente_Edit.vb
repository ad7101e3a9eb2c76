' Partial declaration of a DevExpress form for editing a client record: it disposes the designer's
' component container, declares the editor and lookup controls as WithEvents fields, and holds the
' form's working state. That state is a Persona_BE entity, lists of ContactoBE and
' clienteVendedoresBE items, and a ClienteCanalVenta entity. The constructor's call to
' InitializeComponent builds the controls, so the control fields are Nothing until it has run.
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Grid
Imports Utilitarios.EntityLayer

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraGrid.Columns

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_Cliente_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer added no non-visual components, so this check
        ' avoids a NullReferenceException; owned components are released only when disposing is
        ' True, not on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs last, after the owned components are gone, so the form's own handle
        ' and controls are released whichever path is taken.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events; assigning a new instance to
    ''' a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents busCiudad As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipoPrecio As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents cboListaPrecios As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents cboClienteCanalCliente As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents chkNoMailing As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents busDpto As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents chkNoCumple As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgSexo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblSexo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaNacimiento As DevExpress.XtraEditors.DateEdit

    ''' <summary>
    ''' These entities and lists are created with the form, so they start empty rather than Nothing;
    ''' the Integer fields start at 0, Buscar_NroDoc at False and Flag_PNatural at Nothing.
    ''' </summary>
    Dim BE As Persona_BE = New Persona_BE
    Dim BEContacto As List(Of Persona_BE.ContactoBE) = New List(Of Persona_BE.ContactoBE)
    Dim BEClienteVendedores As List(Of Persona_BE.clienteVendedoresBE) = New List(Of Persona_BE.clienteVendedoresBE)
    Dim IdAuditoria As Integer
    Dim iValor As Integer
    Dim Flag_PNatural As String
    Dim Buscar_NroDoc As Boolean
    Dim BECanal As Persona_BE.ClienteCanalVenta = New Persona_BE.ClienteCanalVenta
    Dim _Id_Registro As Integer

    ''' <summary>
    ''' InitializeComponent must stay the first call here, since every control field is Nothing
    ''' until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
