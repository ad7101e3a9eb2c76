' Editing form for a client's complementary data, built on a DevExpress XtraForm: credit fields
' (line, entity, kardex, approval, guarantee and its expiry), person type, route number,
' department and location lookups, and latitude/longitude with a map button. Four business-entity
' objects (sales reference, distribution, credit, zoning) are created with the form. A person
' entity and several person ids are also held, and all of them start unset. The constructor only
' builds the controls, and the exit handler closes the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ClientesDatosComplementarios
    Inherits DevExpress.XtraEditors.XtraForm

    'Form required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents deVencimientoGarantia As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkAprobado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtKardex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEntidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLineaCredito As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboGarantia As UC_Buscador_Nuevo
    Friend WithEvents rgTipoPersona As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNroRecorrido As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents cboUbigeo2 As UC_Buscador_Nuevo
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDepartamento As UC_Buscador_Nuevo
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLongitud As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLatitud As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnVerMapa As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' These initializers run before InitializeComponent in the constructor, so the four entities
    ''' are never Nothing; BE has no initializer and stays Nothing until assigned.
    ''' </summary>
    Private BEReferencia As New TelviZo.BusinessEntities.Clientes_BE.ReferenciaVentasBE
    Private BEDistribucion As New TelviZo.BusinessEntities.Clientes_BE.DistribucionBE
    Private BECredito As New TelviZo.BusinessEntities.Clientes_BE.CreditosBE
    Private BEZonificacion As New TelviZo.BusinessEntities.Clientes_BE.ZonificacionBE
    Private BE As TelviZo.BusinessEntities.Persona_BE
    Private diasVisita As String
    Private _idAuditoria As Int32

    ''' <summary>
    ''' One declaration creates four separate Int32 ids, each starting at zero.
    ''' </summary>
    Private _idpersona, _idpersonaVentas, _idpersonaDistribucion, _idpersonaZonificacion As Int32

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing explicitly and only if it was created; the
        ' base disposal runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Closes the form directly, with no save step in this handler.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
