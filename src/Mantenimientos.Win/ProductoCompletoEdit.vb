' Partial WinForms class behind a DevExpress product editing form that holds product entities,
' lookup tables and a record identifier as form state. The code shown exposes that identifier and
' closes the form from either of two exit buttons.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Auditoria_BE
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraEditors.ImageSlider


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoCompletoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Campos Privados"

    ''' <summary>
    ''' These three product entities are built when the form is constructed, so they start out
    ''' non-Nothing.
    ''' </summary>
    Private BE As New Producto_BE
    Private BECompra As New Producto_BE.CompraBE
    Private BECaracteristicas As New Producto_BE.CaracteristicasBE
    Private IdAuditoria As Integer

    Private Secuencia_Producto As Integer
    ''' <summary>
    ''' The tables start out empty, with no columns or rows.
    ''' </summary>
    Private TB_Categoria As New DataTable
    Private TB_Linea As New DataTable
    Private TB_SubLinea As New DataTable
    Private TBCaracteristicas As New DataTable
#End Region

    Private _Id_Registro As String
    Private _idclonar As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The property passes the value straight through with no validation, so Nothing or an empty
    ''' string is kept as given.
    ''' </summary>
    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' Both exit handlers call Close, so any closing logic runs the same way from either button.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
