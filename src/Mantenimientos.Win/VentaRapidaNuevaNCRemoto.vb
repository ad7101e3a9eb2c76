' Holds the designer-side part of a DevExpress XtraForm: a constructor that builds the form, a
' Dispose override that releases its component container, WithEvents label and grid-column fields,
' and the form-wide state fields. The entity objects are created with each form instance. The
' string, numeric and date fields start as Nothing or zero until other code in the class assigns
' them, so code that reads them must run after that assignment.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Mantenimientos.Win.Util
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Speech.Synthesis
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports Google.Apis.Util.Store
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Download
Imports SPM

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VentaRapidaNuevaNCRemoto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Any further setup added to the constructor should come after the InitializeComponent call,
    ''' so it sees the form as the designer built it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose, and components stays Nothing when the
        ' form holds no container components, so both checks are needed before disposing it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base XtraForm Dispose runs in every case, after the container, so the form's own
        ' resources are released whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these objects' events, and assigning a
    ''' new object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbSubLinea As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbLinea As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbCategoria As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbUM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbDisenio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbCodigo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbModelo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTemporada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbProducto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbMarca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbColor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn

#Region "Variables"
    ''' <summary>
    ''' Dim at class level makes these fields Private, and each one lasts as long as the form
    ''' instance and is shared by all its methods.
    ''' </summary>
    Dim Tabla As DataTable
    ''' <summary>
    ''' The As New entity objects are created once per form, so values one operation leaves in them
    ''' stay visible to the next unless code resets them.
    ''' </summary>
    Dim BE As New DocumentoVenta_BE
    Dim BEProd As New Producto_POS_BE
    Dim BEPtoVenta As New Parametro_Punto_Venta_BE
    Dim BE_Kardex As New Kardex_POS_BE
    Dim BEDocumento As New Documento_BE
    Dim BEAux As New Persona_BE
    Dim BE_central As New DocumentoVenta_BE
    Dim BE_Sede As New Sede_Central_BE
    ''' <summary>
    ''' String fields start as Nothing. VB's = comparison treats Nothing like an empty string, but
    ''' calling a method such as Trim on an unassigned field throws NullReferenceException.
    ''' </summary>
    Dim Codigo_UniMed_Prod As String
    Dim Doc_Part_Ing_PtoVta As String
    Dim Mov_Ing_Dev_Venta_PtoVta As String
    Dim Flag_Numerador_Caja_PtoVta As String
    Dim Codigo_Almacen_PtoVta As String
    Dim Nombre_Tienda_PtoVta As String
    Dim Razon_Social_PtoVta As String
    Dim RUC_PtoVta As String
    Dim Direccion_PtoVta As String
    Dim Telefono_PtoVta As String
    Dim Desc_Aux As String
    Dim Identidad_Aux As String
    Dim Codigo_Documento_Ref As String
    Dim Flag_Doc_Obligatorio_PtoVta As String
    Dim Documento As String
    Dim Documento_Ref As String
    Dim Server_SC As String
    Dim DB_SC As String
    Dim Usuario_SC As String
    Dim PWD_SC As String
    Dim Con_SC As String
    ''' <summary>
    ''' Decimal fields start at 0 and keep exact base-10 values, so adding 0.1 and 0.2 gives exactly
    ''' 0.3 with no binary rounding.
    ''' </summary>
    Dim S_Total As Decimal
    Dim D_Total As Decimal
    Dim Impuesto As Decimal
    Dim Dcto As Decimal
    Dim Total As Decimal
    Dim T_Afecto As Decimal
    Dim T_Inafecto As Decimal
    Dim Importe_Doc_Obligatorio_PtoVta As Decimal
    Dim IGV As Decimal
    ''' <summary>
    ''' Integer fields start at 0, so a zero can mean either not yet set or a real zero value.
    ''' </summary>
    Dim Codigo_Transaccion_Ref As Integer
    Dim Codigo_Aux As Integer
    Dim Contador As Integer
    Dim Numero_Serie_Ref As Integer
    Dim Numero_Documento_Ref As Integer
    Dim Fecha_DocManual As DateTime
    Private _TipoCambio As Decimal
    ''' <summary>
    ''' Int32 is the same type as Integer, so these fields share the range of the Integer fields
    ''' above, up to 2,147,483,647.
    ''' </summary>
    Private _Numero_Serie As Int32
    Private _Numero_Documento As Int32
    Private _Flag_DocManual As String
    Private _Codigo_Documento As String
#End Region

End Class
