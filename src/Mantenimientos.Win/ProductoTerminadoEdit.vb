' Declares part of a DevExpress editing form for a finished product: its disposal logic, the
' designer-created controls, and the form-level state. That state is business-entity objects, a
' set of DataTables and code and sequence fields. The constructor builds the controls through
' InitializeComponent.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports System.Runtime.InteropServices
Imports Reportes.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoTerminadoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposes the components container only on an explicit Dispose call, and skips it when
        ' the designer created no components and the field is Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These WithEvents controls stay Nothing until InitializeComponent creates them.
    ''' </summary>
    Friend WithEvents txtSecuencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNombreProducto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ckbAutomatico As CheckBox
    Friend WithEvents cbMaterial As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbDepartamento As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbVigencia As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl

    Dim BE As New Producto_BE
    Dim BEPersona As New Persona_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim BECaracteristicas As New Producto_BE.CaracteristicasBE
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer
    ''' <summary>
    ''' Each DataTable is created with the form, so it starts empty rather than Nothing.
    ''' </summary>
    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable
    Dim TBCaracteristicas As New DataTable
    Dim TBColores As New DataTable
    Dim TBTallas As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBCodigos As New DataTable
    Dim TBListaPrecios As New DataTable
    Dim TBDepartamento As New DataTable
    Dim TBMaterial As New DataTable
    Dim TBVigencia As New DataTable
    Dim TBHechoEn As New DataTable
    Dim BLCaracteristicas As New Caracteristicas_BL
    ''' <summary>
    ''' CodigoPadre starts as an empty string, while codigo_generico has no initializer and stays
    ''' Nothing until assigned.
    ''' </summary>
    Dim CodigoPadre As String = ""
    Dim codigo_generico As String

    Dim SecuenciaTmp As String = ""
    Dim ProductoTmp As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any control is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
