' Partial half of a DevExpress form class that declares its supplier, transfer and sale controls,
' the form's working state and the teardown of its component container; this state is shared with
' the rest of the class.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraBars


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Requerimiento_Kardex_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblProveedor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProveedores As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents rbTansf As System.Windows.Forms.RadioButton
    Friend WithEvents rbVenta As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' These initializers run when each form instance is created, so every open form holds its own
    ''' entity and tables.
    ''' </summary>
    Dim BE As New Requerimiento_Kardex_BE
    Dim TB As New DataTable
    Dim TB_Partida As New DataTable
    Dim Editar As Boolean
    Dim IdAuditoria As Integer
    Dim Numero_Documento As Integer

    Private _Id_Registro As Integer
    Private _Flag_Recepcion As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposes the container only on an explicit Dispose and when one exists; the base call
        ' below runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
